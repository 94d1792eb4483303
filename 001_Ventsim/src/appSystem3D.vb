' Module-level Direct3D9 state that the rendering code shares: one vertex-format holder per kind
' of drawn content, font handles, a node mesh and text start positions.
Imports SlimDX
Imports SlimDX.Direct3D9


''' <summary>  Devices for DirectX,  just constants</summary>
Public Module appSystem3D 'Direct3D9
    'Direct3D9
    Public dxfStart As Integer
    Public dxfUpdated As Boolean
    Public vsAirwaysTransparent As VertexPNC
    Public vsAirwaysSolid As VertexPNC
    Public vsAirwaysWire As VertexPC
    Public vsArrowSolid As VertexPNC
    Public vsGrid As VertexPC
    Public vsGridOpaque As VertexPC
    Public vsBackground As VertexTC
    Public vsExplosion As VertexExplode
    Public vsText3D As VertexPCT
    Public vsText2D As VertexTCT
    Public vsDXF2D As VertexPC
    Public vsDXF3D As VertexPNC
    ''' <summary>
    ''' VB upper bounds are inclusive, so this holds 1001 × 4 × 2 Vector3 values.
    ''' </summary>
    Public vsTextStart(1000, 3, 1) As Vector3
    ''' <summary>
    ''' Both fonts start as Nothing until they are assigned.
    ''' </summary>
    Public FontGrid As SlimDX.Direct3D9.Font = Nothing
    Public FontData As SlimDX.Direct3D9.Font = Nothing
    'Mesh Arrow
    Public Node As Mesh = Nothing

    ''' <summary> Initialise the arrays of data </summary>
    Public Sub InitialSystemArrays()
    End Sub
    Public Sub CreateSpriteFonts(ByVal fontName As String)
    End Sub

End Module
