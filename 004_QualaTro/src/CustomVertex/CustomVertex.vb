' Describes Direct3D9 fixed-function vertex layouts through SharpDX. Each structure pairs its
' fields with a VertexFormat flag set and a StrideSize measured from the structure itself, so a
' vertex buffer or draw call can take its layout from Format and StrideSize. The fields are
' declared in the order the flags imply: position, then Rhw or normal, then diffuse colour, then
' texture coordinates. Reordering fields breaks that match.
Imports SharpDX
Imports SharpDX.Direct3D9

Namespace CustomVertex
    Public Structure PositionColored
        Public Sub New(_position As Vector3, _color As Integer)
            X = _position.X
            Y = _position.Y
            Z = _position.Z
            Color = _color
        End Sub

        ''' <summary>
        ''' Position then Diffuse tells Direct3D to read three floats and then a 32-bit colour.
        ''' StrideSize is measured from the structure, 12 + 4 = 16 bytes here.
        ''' </summary>
        Public Shared ReadOnly Property Format As VertexFormat = VertexFormat.Position Or VertexFormat.Diffuse
        Public Shared ReadOnly Property StrideSize As Integer = SharpDX.Utilities.SizeOf(Of PositionColored)()

        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single
        ''' <summary>
        ''' The colour is held as a packed 32-bit integer, the width the Diffuse flag expects.
        ''' </summary>
        Dim Color As Integer
    End Structure

    Public Structure PositionNormal
        Public Sub New(_position As Vector3, _normal As Vector3)
            X = _position.X
            Y = _position.Y
            Z = _position.Z

            Nx = _normal.X
            Ny = _normal.Y
            Nz = _normal.Z
        End Sub

        ''' <summary>
        ''' Position and Normal are six floats, so StrideSize comes to 24 bytes per vertex.
        ''' </summary>
        Public Shared ReadOnly Property Format As VertexFormat = VertexFormat.Position Or VertexFormat.Normal
        Public Shared ReadOnly Property StrideSize As Integer = SharpDX.Utilities.SizeOf(Of PositionNormal)()

        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single
        Public Property Nx As Single
        Public Property Ny As Single
        Public Property Nz As Single
    End Structure

    Public Structure TransformedColoredTextured
        Public Sub New(_position As Vector4, _color As Integer, _texturePoint As Vector2)
            X = _position.X
            Y = _position.Y
            Z = _position.Z
            ' W goes into Rhw, which PositionRhw vertices carry as screen-space coordinates in
            ' place of a transformed position.
            Rhw = _position.W

            Color = _color

            Tu = _texturePoint.X
            Tv = _texturePoint.Y
        End Sub

        ''' <summary>
        ''' Field order X, Y, Z, Rhw, Color, Tu, Tv follows these flags; the stride is 16 + 4 + 8 =
        ''' 28 bytes.
        ''' </summary>
        Public Shared ReadOnly Property Format As VertexFormat = VertexFormat.PositionRhw Or VertexFormat.Diffuse Or VertexFormat.Texture1
        Public Shared ReadOnly Property StrideSize As Integer = SharpDX.Utilities.SizeOf(Of TransformedColoredTextured)()

        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single
        Public Property Rhw As Single
        Dim Color As Integer
        Public Property Tu As Single
        Public Property Tv As Single
    End Structure

    Public Structure TransformedColored
        Public Sub New(_position As Vector4, _color As Integer)
            X = _position.X
            Y = _position.Y
            Z = _position.Z
            Rhw = _position.W

            Color = _color
        End Sub

        ''' <summary>
        ''' This is the same layout without texture coordinates, 16 + 4 = 20 bytes.
        ''' </summary>
        Public Shared ReadOnly Property Format As VertexFormat = VertexFormat.PositionRhw Or VertexFormat.Diffuse
        Public Shared ReadOnly Property StrideSize As Integer = SharpDX.Utilities.SizeOf(Of TransformedColored)()

        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single
        Public Property Rhw As Single
        Dim Color As Integer
    End Structure
End Namespace
