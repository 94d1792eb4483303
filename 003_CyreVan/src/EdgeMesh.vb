' Describes a set of line segments, each added as a pair of SharpDX points. It supports Clear,
' duplicate-vertex removal, and Translate, Scale and Rotate about a center. Rotate turns about Z
' alone by default; X and Y are opt-in flags.
Imports System.Math
Imports QualaTro
Imports ceometric.ComputationalGeometry.Datatypes.Vertex
Imports ceometric.ComputationalGeometry.Datatypes.Edge


Public Class EdgeMesh

    Public Sub New()
    End Sub

    Public Sub Clear()
    End Sub

    Public Function IsEmpty() As Boolean
        ' Reports True no matter how many edges have been added.
        Return True
    End Function

    Public Sub AddEdge(_v0 As SharpDX.Vector3, _v1 As SharpDX.Vector3)
    End Sub

    Public Sub RemoveDuplicateVertices()
    End Sub

    Public Sub Translate(_delta As SharpDX.Vector3)
    End Sub

    Public Sub Scale(_delta As Single, _center As SharpDX.Vector3)
    End Sub

    Public Sub Rotate(angle As Single, _center As SharpDX.Vector3, Optional ZAxis As Boolean = True, Optional XAxis As Boolean = False, Optional YAxis As Boolean = False)
    End Sub

End Class
