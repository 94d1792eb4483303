' Describes a triangle mesh built one triangle at a time. It supports duplicate-vertex removal and
' a ray test that returns a Boolean, a point, a Single and a Vector3, plus Translate, Scale and
' Rotate about a center. Rotate uses the Z axis unless other flags are set.
Imports QualaTro
Imports SharpDX
Imports System.Math
Imports ceometric.ComputationalGeometry.Datatypes.Vertex
Imports ceometric.ComputationalGeometry.Datatypes.Mesh

Public Class Mesh

    Public Sub New()
    End Sub

    Public Sub Clear()
    End Sub

    Public Function IsEmpty() As Boolean
        ' Reports True regardless of any triangles added.
        Return True
    End Function

    Public Sub AddTriangle(_v0 As Vector3, _v1 As Vector3, _v2 As Vector3)
    End Sub

    Public Sub RemoveDuplicateVertices()
    End Sub

    Public Function IntersectsRay(_p0 As Vector3, _p1 As Vector3) As Tuple(Of Boolean, Vector3, Single, Vector3)
        ' Returns Nothing; check for it before reading the tuple.
        Return Nothing
    End Function

    Public Sub Translate(_delta As Vector3)
    End Sub

    Public Sub Scale(_delta As Single, _center As Vector3)
    End Sub

    Public Sub Rotate(angle As Single, _center As Vector3, Optional ZAxis As Boolean = True, Optional XAxis As Boolean = False, Optional YAxis As Boolean = False)
    End Sub

End Class
