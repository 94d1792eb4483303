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
