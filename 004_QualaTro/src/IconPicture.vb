Imports ZeroFormatter
Imports SharpDX.Direct3D9

''' <summary>
''' A named icon whose frames are in Images, with GPU textures in iconTextures. Both lists start as
''' Nothing and must be created by the caller. CustomIcon is backed by inMemory.
''' </summary>
Public Class IconPicture
    Private iconName As String
    Private presetT As Integer
    Private aniSpeed As Single
    Private inMemory As Boolean

    Public Images As List(Of Image)
    Public iconTextures As List(Of Texture)

    ''' <summary>
    ''' The frames the icon is drawn with, forwards and reversed, and the single textures of its
    ''' still picture.
    ''' </summary>
    Public textures, texturesReversed As IconFrameList
    Public texture, textureReversed As Texture
    Public animated As Boolean
    Public reversed As Boolean

    ''' <summary>
    ''' Frame order for drawing forwards: 0 to 7 for an animated icon, else the one frame 0.
    ''' </summary>
    Public Function GetForwardImageIndexes() As Integer()
        Return If(animated, {0, 1, 2, 3, 4, 5, 6, 7}, {0})
    End Function

    ''' <summary>
    ''' Writes the frames side by side into one picture file, as GraphicsRoutines.LoadCustomImageFile
    ''' reads them.
    ''' </summary>
    Public Sub Save(fileName As String)
        Dim frames As List(Of Image) = If(textures, Images)
        Using strip As New Bitmap(frames(0).Width * frames.Count, frames(0).Height)
            Using gr As Graphics = Graphics.FromImage(strip)
                For i = 0 To frames.Count - 1
                    gr.DrawImage(frames(i), i * frames(0).Width, 0, frames(0).Width, frames(0).Height)
                Next
            End Using
            strip.Save(fileName, Imaging.ImageFormat.Png)
        End Using
    End Sub

    Public Property Name As String
        Get
            Return iconName
        End Get
        Set(value As String)
            iconName = value
        End Set
    End Property

    Public Property PresetType As Integer
        Get
            Return presetT
        End Get
        Set(value As Integer)
            presetT = value
        End Set
    End Property


    Public Property AnimationSpeed As Single
        Get
            Return aniSpeed
        End Get
        Set(value As Single)
            aniSpeed = value
        End Set
    End Property

    Public Property CustomIcon As Boolean
        Get
            Return inMemory
        End Get
        Set(value As Boolean)
            inMemory = value
        End Set
    End Property

End Class
