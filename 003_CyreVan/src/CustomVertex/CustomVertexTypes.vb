Imports SharpDX
Imports SharpDX.Direct3D9
Namespace CustomVertex
''' <summary>
''' Vertex Structure for a free form line including a point with Position and Normal
''' Use for a free form line which is textured.
'''</summary>
Public Structure PositionNormalTextured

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

    Private _X As Single
    ''' <summary>
    ''' Gets or sets the X position of this vertex
    ''' </summary>
    Public Property X As Single
        Get
            Return _X
        End Get
        Set(value As Single)
            _X = value
        End Set
    End Property

    Private _Y As Single
    ''' <summary>
    ''' Gets or sets the Y position of this vertex
    ''' </summary>
    Public Property Y As Single
        Get
            Return _Y
        End Get
        Set(value As Single)
            _Y = value
        End Set
    End Property

    Private _Z As Single
    ''' <summary>
    ''' Gets or sets the Z position of this vertex
    ''' </summary>
    Public Property Z As Single
        Get
            Return _Z
        End Get
        Set(value As Single)
            _Z = value
        End Set
    End Property

    Private _Nx As Single
    ''' <summary>
    ''' Gets or sets the X position of a normal pointing away for the surface
    ''' </summary>
    Public Property Nx As Single
        Get
            Return _Nx
        End Get
        Set(value As Single)
            _Nx = value
        End Set
    End Property

    Private _Ny As Single
    ''' <summary>
    ''' Gets or sets the Y position of a normal pointing away for the surface
    ''' </summary>
    Public Property Ny As Single
        Get
            Return _Ny
        End Get
        Set(value As Single)
            _Ny = value
        End Set
    End Property

    Private _Nz As Single
    ''' <summary>
    ''' Gets or sets the Z position of a normal pointing away for the surface
    ''' </summary>
    Public Property Nz As Single
        Get
            Return _Nz
        End Get
        Set(value As Single)
            _Nz = value
        End Set
    End Property

    Private _Tu As Single
    ''' <summary>
    ''' Gets or sets the U (horizontal) position of the texture point
    ''' </summary>
    Public Property Tu As Single
        Get
            Return _Tu
        End Get
        Set(value As Single)
            _Tu = value
        End Set
    End Property

    Private _Tv As Single
    ''' <summary>
    ''' Gets or sets the V (vertical) position of the texture point
    ''' </summary>
    Public Property Tv As Single
        Get
            Return _Tv
        End Get
        Set(value As Single)
            _Tv = value
        End Set
    End Property


    ''' <summary>
    ''' Creates an instance of this type.
    ''' </summary>
    ''' <param name="_position">Vertex Position</param>
    ''' <param name="_normal">The vertex normal</param>
    ''' <param name="_texturePoint">The vertex's U,V texture points</param>
    Public Sub New(ByVal _position As Vector3, ByVal _normal As Vector3, ByVal _texturePoint As Vector2)
        X = _position.X
        Y = _position.Y
        Z = _position.Z
        Nx = _normal.X
        Ny = _normal.Y
        Nz = _normal.Z
        Tu = _texturePoint.X
        Tv = _texturePoint.Y
    End Sub

End Structure
End Namespace

Namespace CustomVertex
''' <summary>
''' Class for a free form line including a point with Position, Normal, and Color.
''' Use for a free form line which is untextured but has colors
''' </summary>
Public Structure PositionNormalColored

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
    Private _X As Single
    ''' <summary>
    ''' Gets or sets the X position of this vertex
    ''' </summary>
    Public Property X As Single
        Get
            Return _X
        End Get
        Set(value As Single)
            _X = value
        End Set
    End Property

    Private _Y As Single
    ''' <summary>
    ''' Gets or sets the Y position of this vertex
    ''' </summary>
    Public Property Y As Single
        Get
            Return _Y
        End Get
        Set(value As Single)
            _Y = value
        End Set
    End Property

    Private _Z As Single
    ''' <summary>
    ''' Gets or sets the Z position of this vertex
    ''' </summary>
    Public Property Z As Single

        Get
            Return _Z
        End Get
        Set(value As Single)
            _Z = value
        End Set
    End Property

    Private _Nx As Single
    ''' <summary>
    ''' Gets or sets the X position of a normal pointing away for the surface
    ''' </summary>
    Public Property Nx As Single
        Get
            Return _Nx
        End Get
        Set(value As Single)
            _Nx = value
        End Set
    End Property

    Private _Ny As Single
    ''' <summary>
    ''' Gets or sets the Y position of a normal pointing away for the surface
    ''' </summary>
    Public Property Ny As Single
        Get
            Return _Ny
        End Get
        Set(value As Single)
            _Ny = value
        End Set
    End Property

    Private _Nz As Single
    ''' <summary>
    ''' Gets or sets the Z position of a normal pointing away for the surface
    ''' </summary>
    Public Property Nz As Single
        Get
            Return _Nz
        End Get
        Set(value As Single)
            _Nz = value
        End Set
    End Property

    ''' <summary>
    ''' Creates an instance of this type.
    ''' </summary>
    ''' <param name="_position">Vertex Position</param>
    ''' <param name="_normal">The vertex normal</param>
    ''' <param name="_color">The vertex color.</param>
    Public Sub New(ByVal _position As Vector3, ByVal _normal As Vector3, ByVal _color As Int32)
        X = _position.X
        Y = _position.Y
        Z = _position.Z
        Nx = _normal.X
        Ny = _normal.Y
        Nz = _normal.Z

    End Sub
End Structure
End Namespace
Namespace CustomVertex
''' <summary>
''' Class for a free form line including a point with Position, Color, and
''' Texture point.  Use for a free form line which is textured and has colors.
''' </summary>
Public Structure PositionColoredTextured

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

    Private _X As Single
    ''' <summary>
    ''' Gets or sets the X position of this vertex
    ''' </summary>
    Public Property X As Single
        Get
            Return _X
        End Get
        Set(value As Single)
            _X = value
        End Set
    End Property

    Private _Y As Single
    ''' <summary>
    ''' Gets or sets the Y position of this vertex
    ''' </summary>
    Public Property Y As Single
        Get
            Return _Y
        End Get
        Set(value As Single)
            _Y = value
        End Set
    End Property

    Private _Z As Single
    ''' <summary>
    ''' Gets or sets the Z position of this vertex
    ''' </summary>
    Public Property Z As Single
        Get
            Return _Z
        End Get
        Set(value As Single)
            _Z = value
        End Set
    End Property

    Private _Tu As Single
    ''' <summary>
    ''' Gets or sets the U (horizontal) position of the texture point
    ''' </summary>
    Public Property Tu As Single
        Get
            Return _Tu
        End Get
        Set(value As Single)
            _Tu = value
        End Set
    End Property

    Private _Tv As Single
    ''' <summary>
    ''' Gets or sets the V (vertical) position of the texture point
    ''' </summary>
    Public Property Tv As Single
        Get
            Return _Tv
        End Get
        Set(value As Single)
            _Tv = value
        End Set
    End Property

    ''' <summary>
    ''' Creates an instance of this type.
    ''' </summary>
    ''' <param name="_position">Vertex Position</param>
    ''' <param name="_color">The vertex color.</param>
    ''' <param name="_texturePoint">The vertex's U,V texture points</param>
 
    Public Sub New(ByVal _position As Vector3, ByVal _color As Int32, ByVal _texturePoint As Vector2)
        X = _position.X
        Y = _position.Y
        Z = _position.Z
        Tu = _texturePoint.X
        Tv = _texturePoint.Y

    End Sub
End Structure
End Namespace

Namespace CustomVertex
''' <summary>
''' Class for a free form line including a point with Position and Color.
''' Use for a free form line which is untextured and does not have any normals.
'''</summary>
Public Structure PositionColored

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

    Private _X As Single
    ''' <summary>
    ''' Gets or sets the X position of this vertex
    ''' </summary>
    Public Property X As Single
        Get
            Return _X
        End Get
        Set(value As Single)
            _X = value
        End Set
    End Property

    Private _Y As Single
    ''' <summary>
    ''' Gets or sets the Y position of this vertex
    ''' </summary>
    Public Property Y As Single
        Get
            Return _Y
        End Get
        Set(value As Single)
            _Y = value
        End Set
    End Property

    Private _Z As Single
    ''' <summary>
    ''' Gets or sets the Z position of this vertex
    ''' </summary>
    Public Property Z As Single
        Get
            Return _Z
        End Get
        Set(value As Single)
            _Z = value
        End Set
    End Property

    ''' <summary>
    ''' Creates an instance of this type.
    ''' </summary>
    ''' <param name="_position">Vertex Position</param>
    ''' <param name="_color">The vertex color.</param>
  
    Public Sub New(ByVal _position As Vector3, ByVal _color As Int32)
        X = _position.X
        Y = _position.Y
        Z = _position.Z

    End Sub
End Structure
End Namespace
