' Holds one text draw request: text, 3D position, color, scale and font flags, all ReadOnly and
' fixed by the constructor.
Imports QualaTro.FType.GraphicsFactoryTypes
Imports SharpDX

Public Structure RenderString
    Public ReadOnly Name As String
    Public ReadOnly Position As Vector3
    Public ReadOnly Color As Drawing.Color
    Public ReadOnly Scale As Single
    Public ReadOnly Flags As FontRenderFlags

    Public Sub New(ByVal n As String, ByVal p As Vector3, ByVal c As Drawing.Color, ByVal s As Single, ByVal r As FontRenderFlags)
        Name = n
        Position = p
        Color = c
        Scale = s
        Flags = r
    End Sub
End Structure
