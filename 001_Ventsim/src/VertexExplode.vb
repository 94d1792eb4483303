' Carries only a SlimDX Vector3 position, with no color or normal.
Imports SlimDX

Public Structure VertexExplode


#Region "Trivial Properties"

    ' The position.
    Public Position As Vector3

#End Region

End Structure
