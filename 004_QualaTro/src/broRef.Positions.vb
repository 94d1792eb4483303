''' <summary>
''' The positions of a vertex: in drawing coordinates, and true (model) coordinates.
''' </summary>
Partial Public Class Vertex
    Public Position As SharpDX.Vector3
    Public trueCoord As vectordbl3
End Class
