Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports SharpDX.Direct3D9

''' <summary>
''' Every member is Shared, so callers use the class directly and never create an instance.
''' </summary>
Public Class clsImage


    Public Shared Function RescalePicture2Box(image As Image, picBox As PictureBox) As Image
    End Function


    Public Shared Function Resize(picture As Image, factor As Single) _
     As Bitmap
        ' Resize/Scale an Image
    End Function


    Public Shared Function Crop(image As Image, _
    selection As Rectangle) As Image
        ' Crop an image

    End Function


#Region "Image transformaciones de texto en memoria y soporte a la base de datos"

    Public Shared Sub String2Image(ByRef NewImage As Image, _
    ByRef imageString As String)
        ' ** Convert String to Image Object **

    End Sub

    Public Shared Function Image2String(ByRef NewImage As Image) As String
        ' ** Convert Image Object to String **

    End Function

#End Region

#Region "Manipulación de Imágenes con DirectX9"
    ''' <summary>
    ''' Get texture from image.
    ''' </summary>
    ''' <param name="NewImage">Image to copy.</param>
    ''' <param name="device">Device to draw.</param>
    ''' <returns>Texture instance.</returns>
    Public Shared Function Image2Texture(ByVal NewImage As Image, ByVal device As Device) As Texture
    End Function


    ''' <summary>
    ''' Get textures from images
    ''' </summary>
    ''' <param name="originalImage">Original image.</param>
    ''' <param name="maxSize">Max single texture size.</param>
    ''' <param name="keepAspect">True, if keep aspect for slicing textures.</param>
    ''' <param name="rotation180">True, if rotate texture.</param>
    ''' <returns>Images.</returns>
    Public Shared Function GetImages(ByVal originalImage As Image, ByVal maxSize As Integer, Optional ByVal keepAspect As Boolean = False, Optional ByVal rotation180 As Boolean = False) As Image()
    End Function

    ''' <summary>
    ''' Get textures from image.
    ''' </summary>
    ''' <param name="NewImage">Image to copy.</param>
    ''' <param name="device">Device to draw.</param>
    ''' <returns>Texture instance.</returns>
    Public Shared Function Image2Texture(ByVal NewImage() As Image, ByVal device As Device) As Texture()
    End Function

    ''' <summary>
    ''' Creates textures from image.
    ''' </summary>
    ''' <param name="images">Images to copy.</param>
    ''' <param name="device">Device.</param>
    ''' <returns>Array of textures.</returns>
    Public Shared Function GetTextures(ByVal images() As Image, ByVal device As Device) As Texture()
        ' Single and array callers both end up in the array overload of Image2Texture, so texture
        ' creation happens in one place.
        Return Image2Texture(images, device)
    End Function

    ''' <summary>
    ''' Creates textures from image.
    ''' </summary>
    ''' <param name="images">Image to read.</param>
    ''' <param name="device">Device.</param>
    ''' <returns>Array of textures.</returns>
    Public Shared Function GetTextures(ByVal images As Image, ByVal device As Device) As Texture()
        ' The single image is wrapped in a one-element array so it can reuse the array path to
        ' Image2Texture.
        Dim imagen() As Image
        ' In VB, ReDim with upper bound 0 gives exactly one slot.
        ReDim imagen(0)
        imagen(0) = images
        Return Image2Texture(imagen, device)
    End Function

#End Region

    Public Shared Function GetImages(ByVal imagePic As Image, Optional ByVal size As Integer = 0) As Image()
        ' This overload always returns exactly one element, and that element is the passed-in
        ' instance rather than a copy. A Nothing input gives a one-slot array that holds Nothing.
        Dim cImage(0) As Image
        cImage(0) = imagePic
        Return cImage
    End Function


    ''' <summary>
    ''' Remove alpha from bitmap.
    ''' </summary>
    ''' <param name="myImage">Image.</param>
    ''' <param name="width">Width.</param>
    ''' <param name="height">Height.</param>
    ''' <returns>Modified image.</returns>

    Public Shared Function RemoveAlpha(ByVal myImage As Image, ByVal width As Integer, ByVal height As Integer) As Image

    End Function

    ''' <summary>
    ''' Set image color.
    ''' </summary>
    ''' <param name="myImage">Image.</param>
    ''' <param name="color">New color.</param>
    ''' <returns>Changed image.</returns>
    Public Shared Function ApplyColor(ByVal myImage As Image, ByVal color As Color) As Image

        Return myImage

    End Function

    ''' <summary>
    ''' Get images from fileName
    ''' </summary>
    ''' <param name="fileName">Image fileName.</param>
    ''' <param name="maxSize">Max image file.</param>
    ''' <param name="keepAspect">True, if keep aspect.</param>
    ''' <param name="rotation180">True, if rotate.</param>
    ''' <returns>Loaded images.</returns>
    Public Shared Function GetImages(ByVal fileName As String, Optional ByVal maxSize As Integer = 0, Optional ByVal keepAspect As Boolean = False, Optional ByVal rotation180 As Boolean = False) As Image()

    End Function

#Region "Herramientas de visión de selección"

    ''' <summary>
    ''' Set image opacity.
    ''' </summary>
    ''' <param name="imgPic">Image.</param>
    ''' <param name="imgOpac">Opacity.</param>
    ''' <returns>New image.</returns>
    Public Shared Function SetImgOpacity(imgPic As Image, imgOpac As Single) As Image

    End Function

#End Region

#Region "miscelánea de funciones"
    Friend Shared Function IsValidImage(ByVal image As Image) As Boolean

        Return True
    End Function
#End Region

#Region "Gestión de animacions gif"

    ''' <summary>
    ''' Two overloads exist: this one takes an Image already in memory, and the other takes a file
    ''' name.
    ''' </summary>
    Public Shared Function SeparateGif(gif As Image) As Frame()
    End Function
    Public Shared Function JoinGifs(gifs() As Image, outputFilePath As String) As Boolean
        Return True
    End Function
    Public Shared Function SeparateGif(name As String) As Frame()

    End Function
#End Region

End Class
''' <summary>
''' Holds one frame of an animated GIF, paired with how long it is shown.
''' </summary>
Public Class Frame


    ''' <summary>
    ''' Duration of frame display in milliseconds.
    ''' </summary>
    Public Property MilliSecondDuration() As Integer

    ''' <summary>
    ''' Image of the frame.
    ''' </summary>
    Public Property Bitmap() As Image

    ''' <summary>
    ''' The constructor accepts a Bitmap, while the Bitmap property is typed as the wider Image.
    ''' </summary>
    Public Sub New(duration As Integer, img As System.Drawing.Bitmap)
    End Sub
End Class

