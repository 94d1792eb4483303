Imports SlimDX

''' <summary>
''' The Vector4 position holds RHW, so the vertex is already transformed to screen space.
''' </summary>
Public Structure VertexTC


#Region "Trivial Properties"

    ' The position RHW.
    Public Position As Vector4

    ' The color.
    Public Color As Integer

#End Region


End Structure
