' Triangle record with an index, a layer, neighbour indices, a status, a link to a previous
' triangle, a deletion flag and a three-vertex constructor.
Imports CyreVan
Public Class ShadowTriangle
    Public Sub New()

    End Sub
    Public triangleIndex As Integer
    Public triangleLayer As Integer
    Public neighbours As List(Of Integer)
    Public stat As status
    Public previous As ShadowTriangle
    Public toDelete As Boolean
    Public Sub New(_p0 As SharpDX.Vector3, _p1 As SharpDX.Vector3, _p2 As SharpDX.Vector3)

    End Sub

End Class
