Public Structure TypeGeometryArray

    Public count As Integer

End Structure

''' <summary>
''' A VB Structure needs at least one instance field. This private byte is the only one the outer
''' structure has, so it gives CustomVertex that member.
''' </summary>
Public Structure CustomVertex

    Private reserved As Byte

    ''' <summary>
    ''' These fields are ReadOnly, so their values are fixed at construction. Build a new instance
    ''' to change any of them.
    ''' </summary>
    Public Structure PositionNormalColored

        ' The position.
        Public ReadOnly Position As SlimDX.Vector3

        ' The normal.
        Public ReadOnly Normal As SlimDX.Vector3

        ' The color.
        Public ReadOnly Color As Integer

        ' The format
        Public Shared ReadOnly Property format As SlimDX.Direct3D9.VertexFormat

        ' The stride.
        Public Shared ReadOnly Property stride As Integer

        ' Initializes a new instance of the <see cref="PositionNormalColored"/> struct.
        Public Sub New(position As SlimDX.Vector3, normal As SlimDX.Vector3, colour As Integer)

        End Sub

        ''' <summary>
        ''' These auto-properties have their own backing fields, so their values are separate from
        ''' Position.
        ''' </summary>
        Public ReadOnly Property X() As Single
        Public ReadOnly Property Y() As Single
        Public ReadOnly Property Z() As Single

    End Structure

    Public Structure PositionColored

        ' The position.
        Public Position As SlimDX.Vector3

        ' The color.
        Public Color As Integer

        ' The stride.
        Public Shared ReadOnly Property stride As Integer

        ' The format.
        Public Shared ReadOnly Property format As SlimDX.Direct3D9.VertexFormat

        ' Initializes a new instance of the <see cref="PositionColored"/> struct.
        Public Sub New(position As SlimDX.Vector3, Colour As Integer)

        End Sub

        ''' <summary>
        ''' These auto-properties have their own backing fields, so setting X, Y or Z does not
        ''' change Position.
        ''' </summary>
        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single

    End Structure

    Public Structure PositionColoredTextured

        ' The position.
        Public Position As SlimDX.Vector3

        ' The color.
        Public Color As Integer

        ' The texture coordinates.
        Public TextureCoordinates As SlimDX.Vector2

        ' The stride.
        Public Shared ReadOnly Property stride As Integer

        ' The format.
        Public Shared ReadOnly Property format As SlimDX.Direct3D9.VertexFormat

        ' Initializes a new instance of the <see cref="PositionColoredTextured"/> struct.
        Public Sub New(position As SlimDX.Vector3, color As Integer, textureCoordinates As SlimDX.Vector2)

        End Sub

        ''' <summary>
        ''' These auto-properties are stored separately and do not change Position.
        ''' </summary>
        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single

    End Structure

    ''' <summary>
    ''' A Vector4 position carries RHW, which marks it as screen-space and already transformed.
    ''' </summary>
    Public Structure TransformedColored

        ' The position RHW.
        Public Position As SlimDX.Vector4

        ' The color.
        Public Color As Integer

        ' Initializes a new instance of the <see cref="TransformedColored"/> struct.
        Public Sub New(Position As SlimDX.Vector4, Colour As Integer)

        End Sub

        ' The stride.
        Public Shared ReadOnly Property stride As Integer

        ' The format.
        Public Shared ReadOnly Property format As SlimDX.Direct3D9.VertexFormat

        ''' <summary>
        ''' These auto-properties are stored separately from Position.
        ''' </summary>
        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single

    End Structure

    Public Structure TransformedColoredTextured

        ' The position RHW.
        Public Position As SlimDX.Vector4

        ' The color.
        Public Color As Integer

        ' The texture coordinates.
        Public TextureCoordinates As SlimDX.Vector2

        ' The stride.
        Public Shared ReadOnly Property stride As Integer

        ' The format.
        Public Shared ReadOnly Property format As SlimDX.Direct3D9.VertexFormat

        ' Initializes a new instance of the <see cref="TransformedColoredTextured"/> struct.
        Public Sub New(positionRhw As SlimDX.Vector4, color As Integer, textureCoordinates As SlimDX.Vector2)

        End Sub

        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single

    End Structure

End Structure
