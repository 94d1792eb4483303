Imports SharpDX
Imports SharpDX.Direct3D9
Namespace CustomVertex
''' <summary>
''' Class for a free form line including a point with Position, Normal, Color, and
''' Texture point.  Use for a free form line which is textured and have colors.
''' </summary>
Public Structure PositionNormalColoredTextured

    ''' <summary>
    ''' Gets the memory layout that is used by this vertex type
    ''' </summary>
#Disable Warning BC42302,BC40051,BC42353
    Public Shared ReadOnly Property Format As VertexFormat
#Enable Warning BC42302,BC40051,BC42353
        Get
            Return Nothing
        End Get
    End Property


    ''' <summary>
    ''' Gets the stride size
    ''' </summary>
    Public Shared ReadOnly Property StrideSize As Integer
        Get
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Gets or sets the X position of this vertex
    ''' </summary>
    Public Property X As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets the Y position of this vertex
    ''' </summary>
    Public Property Y As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the Z position of this vertex
    ''' </summary>
    Public Property Z As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the X position of a normal pointing away for the surface
    ''' </summary>
    Public Property Nx As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the Y position of a normal pointing away for the surface
    ''' </summary>
    Public Property Ny As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the Z position of a normal pointing away for the surface
    ''' </summary>
    Public Property Nz As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the U (horizontal) position of the texture point
    ''' </summary>
    Public Property Tu As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the V (vertical) position of the texture point
    ''' </summary>
    Public Property Tv As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Creates an instance of this type.
    ''' </summary>
    ''' <param name="_position">Vertex Position</param>
    ''' <param name="_normal">The vertex normal</param>
    ''' <param name="_color">The vertex color.</param>
    ''' <param name="_texturePoint">The vertex's U,V texture points</param>

Public Sub New(ByVal _position As Vector3, ByVal _normal As Vector3,
                   ByVal _color As Int32, ByVal _texturePoint As Vector2)

    End Sub
End Structure
End Namespace
