Imports SlimDX

''' <summary>
''' The fields run position, normal, colour. Keep this order matching the vertex format.
''' </summary>
Public Structure VertexPNC


#Region "Trivial Properties"

    ' The position.
    Public Position As Vector3

    ' The normal.
    Public Normal As Vector3

    ' The color.
    Public Color As Integer

#End Region

End Structure
