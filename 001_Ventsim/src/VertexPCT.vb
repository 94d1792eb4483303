Imports SlimDX

''' <summary>
''' The fields run position, colour, texture coordinates, in flexible vertex format order.
''' </summary>
Public Structure VertexPCT


#Region "Trivial Properties"

    ' The position.
    Public Position As Vector3

    ' The color.
    Public Color As Integer

    ' The texture coordinates.
    Public TextureCoordinates As Vector2

#End Region

End Structure
