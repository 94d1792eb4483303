''' <summary>
''' Holds one reference layer: a picture turned into a Direct3D9 texture, plus lists of reference
''' elements with their vertices and colours. Both LoadNewPicture overloads store the image and its
''' aspect ratio and then call TextureLayer, which builds the texture through the opacity and
''' conversion delegates the caller supplies. Elements are found by type through
''' GetReferenceElementList and then by their own Index. Clone copies only the settings, and
''' FromString1 restores settings from split text fields.
''' </summary>
Public Class ReferenceLayer
    Private fileNameOrigin As TypeStringFileSafe
    Private fileNameLayer As TypeStringFileSafe
    Private _remove As Boolean
    Private _BaseColor As Integer
    Private originalImg As Image
    Private _aspectRatio As Single
    Private _texture As SharpDX.Direct3D9.Texture
    Private _textureScale As Single

    Private _hidden As Boolean

    ''' <summary>
    ''' TextureRotation is in degrees and RotationMatrix turns it into radians; TextureTransparency
    ''' goes to the opacity delegate when TextureLayer builds the texture.
    ''' </summary>
    Public TextureRotation, TextureTransparency As Single

    ''' <summary>
    ''' For Layer change purpose only
    ''' </summary>
    Public EdgeVertices As List(Of Vertex)
    Public Edges As List(Of Edge)

    Public TriangleVertices As List(Of Vertex)
    Public Triangles As List(Of Triangle)

    Public ReferenceTexts As List(Of ReferenceText)

    Public Colors As List(Of Integer())
    Public EdgeColors As List(Of Integer())


    ''' <summary>
    ''' Elements here are looked up by their own Index field, so list position and Index need not
    ''' match.
    ''' </summary>
    Public Elements3D, Elements2D, ElementsText As List(Of ReferenceElement)


    Public Property LayerName As TypeStringFileSafe
        Get
            Return fileNameOrigin
        End Get
        Set(value As TypeStringFileSafe)
            fileNameOrigin = value
        End Set
    End Property

    Public Property OriginFileName As TypeStringFileSafe
        Get
            Return fileNameLayer
        End Get
        Set(value As TypeStringFileSafe)
            fileNameLayer = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property Hidden As Boolean
        Get
            Return _hidden
        End Get
        Set(value As Boolean)
            ' The flag is stored before ShowAll runs, so ShowAll sees the new value; Clone and
            ' FromString1 also go through this setter.
            _hidden = value
            ShowAll()
        End Set
    End Property

    Public Property BaseColor As Integer
        Get
            Return _BaseColor
        End Get
        Set(value As Integer)
            _BaseColor = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property OriginalImage As Image
        Get
            Return originalImg
        End Get
        Set(value As Image)
            originalImg = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property AspectRatio As Single
        Get
            Return _aspectRatio
        End Get
        Set(value As Single)
            _aspectRatio = value
        End Set
    End Property


    <System.ComponentModel.Browsable(False)>
    Public Property Texture As SharpDX.Direct3D9.Texture
        Get
            Return _texture
        End Get
        Set(value As SharpDX.Direct3D9.Texture)
            _texture = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property TextureScale As Single
        Get
            Return _textureScale
        End Get
        Set(value As Single)
            _textureScale = value
        End Set
    End Property

    Public Property Remove As Boolean
        Get
            Return _remove
        End Get
        Set(value As Boolean)
            _remove = value
        End Set
    End Property

    ''' <summary>
    ''' Create a new Reference Layer
    ''' </summary>
    ''' <param name="name">Name of the Layer</param>
    Public Sub New(name As String)
        ' The name lands in fileNameOrigin, the field that LayerName returns.
        fileNameOrigin = name
    End Sub

    Public Sub ShowAll()

    End Sub

    ''' <summary>
    ''' The layer's list that holds elements of this type: lines in Elements2D, triangles in
    ''' Elements3D, texts in ElementsText.
    ''' </summary>
    Public Function GetReferenceElementList(_type As ReferenceElementType) As List(Of ReferenceElement)
        Select Case _type
            Case ReferenceElementType.LINE
                Return Elements2D
            Case ReferenceElementType.TRIANGLE
                Return Elements3D
            ' Any type other than LINE and TRIANGLE falls through to ElementsText, not only text.
            Case Else
                Return ElementsText
        End Select
    End Function

    Public Function GetReferenceElement(_type As ReferenceElementType, _index As Integer) As ReferenceElement
        Dim list = GetReferenceElementList(_type)
        ' Linear search that returns the first element whose Index matches, or Nothing when none
        ' does; the chosen list must be assigned, since For Each over Nothing throws.
        For Each element As ReferenceElement In list
            If element.Index = _index Then
                Return element
            End If
        Next
        Return Nothing
    End Function

    Public Function GetReferenceElement(_refIndex As ReferenceIndex) As ReferenceElement
        Return GetReferenceElement(_refIndex.ElementType, _refIndex.ElementIndex)
    End Function

    Public Function GetBaseColor() As Integer
        Return BaseColor
    End Function

    Public Sub SetLineColor(color As Drawing.Color)
        For Each e In Elements2D
            ' CType throws InvalidCastException unless every element in both lists is a
            ' ReferenceLine.
            CType(e, ReferenceLine).Color = color
        Next
        For Each e In Elements3D
            CType(e, ReferenceLine).Color = color
        Next
    End Sub

    Public Sub SetSurfaceColor(color As Drawing.Color)
        For Each e In ElementsText
            ' The colour is stored as a packed ARGB integer; Color.Red, for example, becomes
            ' &HFFFF0000, which is -65536.
            CType(e, ReferenceText).Color = color.ToArgb
        Next
    End Sub

    Public Sub SetTextColor(color As Drawing.Color)
        For Each e In ElementsText
            CType(e, ReferenceText).ContentColor = color
        Next
    End Sub

    Public Function Clone() As ReferenceLayer
        ' Assigning to the function name sets the return value; the name given to the constructor
        ' is then replaced by LayerName.Clone below.
        Clone = New ReferenceLayer(LayerName.ToString)
        With Clone
            .Hidden = Hidden
            .OriginFileName = OriginFileName.Clone
            .LayerName = LayerName.Clone
            .AspectRatio = AspectRatio
            .BaseColor = BaseColor
            ' Image and Texture are reference types, so the copy shares this layer's image and
            ' texture objects; element, vertex and colour lists are not carried over.
            .OriginalImage = OriginalImage
            .Remove = Remove
            .TextureScale = TextureScale
            .Texture = Texture
            .TextureRotation = TextureRotation
            .TextureTransparency = TextureTransparency
        End With
    End Function

    Public Sub LoadNewPicture(_device As SharpDX.Direct3D9.Device, _picture As Image, _message As Action(Of String, MsgBoxStyle), _imgTooSmall As String, _getImages As Func(Of Image, Integer, Boolean, Boolean, Drawing.Image()), setImageOpacity As Func(Of Image, Single, Drawing.Image), imageToTexture As Func(Of Image, SharpDX.Direct3D9.Device, SharpDX.Direct3D9.Texture))
        ' The layer takes the name already held in OriginFileName, so that should be set before
        ' this call.
        LayerName = OriginFileName
        OriginalImage = _picture
        ' Integer operands with / yield a Double, so an 800 by 600 picture gives about 1.333.
        AspectRatio = OriginalImage.Width / OriginalImage.Height
        TextureLayer(_device, AspectRatio, setImageOpacity, imageToTexture)
        Remove = False
    End Sub

    Public Sub LoadNewPicture(_device As SharpDX.Direct3D9.Device, _fileName As String, _message As Action(Of String, MsgBoxStyle), _imgTooSmall As String, _getImages As Func(Of Image, Integer, Boolean, Boolean, Drawing.Image()), setImageOpacity As Func(Of Image, Single, Drawing.Image), imageToTexture As Func(Of Image, SharpDX.Direct3D9.Device, SharpDX.Direct3D9.Texture))
        LayerName = _fileName
        OriginFileName = _fileName
        ' The picture is copied into a new Bitmap and the loaded image is disposed, because GDI+
        ' keeps a file locked while an image made by FromFile is alive.
        Using tmp = Drawing.Image.FromFile(_fileName)
            OriginalImage = New Bitmap(tmp)
        End Using
        AspectRatio = OriginalImage.Width / OriginalImage.Height
        TextureLayer(_device, AspectRatio, setImageOpacity, imageToTexture)
        Remove = False
    End Sub

    Public Sub TextureLayer(_device As SharpDX.Direct3D9.Device, aspectRatio As Single, setImageOpacity As Func(Of Image, Single, Drawing.Image), imageToTexture As Func(Of Image, SharpDX.Direct3D9.Device, SharpDX.Direct3D9.Texture))
        ' The intermediate image with transparency applied is disposed once the texture exists, so
        ' TextureTransparency must be set before this call to take effect.
        Using im = setImageOpacity(OriginalImage, TextureTransparency)
            Texture = imageToTexture(im, _device)
        End Using
        ' TextureScale is the original width in pixels, e.g. 800 for an 800 by 600 picture.
        TextureScale = OriginalImage.Width
    End Sub

    Public Function RotationMatrix() As SharpDX.Matrix
        ' Converts degrees to radians around the Z axis: 90 gives pi/2.
        Return SharpDX.Matrix.RotationZ(Math.PI * TextureRotation / 180.0F)
    End Function

    Public Sub RecalculateTexture()
    End Sub

    Public Function GetTexturePoints(newCentreCoord As SharpDX.Vector3) As SharpDX.Vector2
        For Each e In Elements2D

        Next
    End Function

    Public Sub FromString1(items() As String)
        ' Only fields 0, 1, 5, 10 and 11 are read, so items needs at least 12 entries; text is
        ' converted implicitly to Boolean and Integer, and a value that does not convert throws
        ' InvalidCastException.
        OriginFileName = items(0)
        LayerName = items(1)
        Remove = items(5)
        Hidden = items(10)
        BaseColor = items(11)
    End Sub
End Class
