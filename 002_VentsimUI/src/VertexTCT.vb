Imports SlimDX

''' <summary>
''' The RHW position comes before colour, which comes before texture coordinates. Keep this order.
''' </summary>
Public Structure VertexTCT


#Region "Trivial Properties"

    ' The position RHW.
    Public Position As Vector4

    ' The color.
    Public Color As Integer

    ' The texture coordinates.
    Public TextureCoordinates As Vector2

#End Region


End Structure
