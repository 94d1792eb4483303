Imports SlimDX

''' <summary>
''' The fields run position then colour. Keep this order matching the vertex format.
''' </summary>
Public Structure VertexPC


#Region "Trivial Properties"

    ' The position.
    Public Position As Vector3

    ' The color.
    Public Color As Integer

#End Region

End Structure
