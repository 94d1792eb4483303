' Defines three Direct3D 9 vertex layouts as value types. One is an untransformed position with a
' normal. The other two are pre-transformed screen-space vertices with a packed integer color, and
' one of them also carries texture coordinates. Each constructor copies SharpDX vector components
' into individual Single fields.
Imports SharpDX
Imports SharpDX.Direct3D9

Namespace CustomVertex
Public Structure PositionNormal
    Public Shared ReadOnly Property Format As VertexFormat
    Public Shared ReadOnly Property StrideSize As Integer
    ''' <summary>
    ''' Properties are declared in the order Direct3D 9 expects these vertex components in memory.
    ''' </summary>
    Public Property X As Single
    Public Property Y As Single
    Public Property Z As Single
    Public Property Nx As Single
    Public Property Ny As Single
    Public Property Nz As Single
    Public Sub New(ByVal _position As Vector3, ByVal _normal As Vector3)
        X = _position.X
        Y = _position.Y
        Z = _position.Z
        Nx = _normal.X
        Ny = _normal.Y
        Nz = _normal.Z
    End Sub
End Structure

Public Structure TransformedColoredTextured
    Public Shared ReadOnly Property Format As VertexFormat
    Public Shared ReadOnly Property StrideSize As Integer
    Public Property X As Single
    Public Property Y As Single
    Public Property Z As Single
    Public Property Rhw As Single
    Public Property Color As Integer
    Public Property Tu As Single
    Public Property Tv As Single
    Public Sub New(ByVal _position As Vector4, ByVal _color As Int32, ByVal _texturePoint As Vector2)
        X = _position.X
        Y = _position.Y
        Z = _position.Z
        ' The input's W component is kept as Rhw here.
        Rhw = _position.W
        Color = _color
        Tu = _texturePoint.X
        Tv = _texturePoint.Y
    End Sub
End Structure

Public Structure TransformedColored
    Public Shared ReadOnly Property Format As VertexFormat
    Public Shared ReadOnly Property StrideSize As Integer
    Public Property X As Single
    Public Property Y As Single
    Public Property Z As Single
    Public Property Rhw As Single
    Public Property Color As Integer
    Public Sub New(ByVal _position As Vector4, ByVal _color As Integer)
        X = _position.X
        Y = _position.Y
        Z = _position.Z
        ' Rhw is always 1 here, so _position.W is ignored.
        Rhw = 1.0F
        Color = _color
    End Sub
End Structure
End Namespace
