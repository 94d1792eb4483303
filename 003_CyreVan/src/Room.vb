' Describes a room as ceiling, floor and wall meshes, each with a matching edge mesh, plus a fill
' color and a wire color. Generate takes a 2D outline of PointF values, an offset, a height and
' two axis indices. Translate, Scale and Rotate act about a center, and IntersectsRay returns the
' same tuple shape as Mesh.IntersectsRay.
Imports SharpDX
Imports System.Math
Imports QualaTro
Imports ceometric.ComputationalGeometry.Datatypes.Vertex
Imports ceometric.ComputationalGeometry.Datatypes.Mesh
Imports ceometric.ComputationalGeometry.Datatypes.Edge
Imports ceometric.ComputationalGeometry.Hull

Public Class Room

    Public Ceiling As Mesh
    Public Floor As Mesh
    Public Walls As Mesh
    Public CeilingEdges As EdgeMesh
    Public FloorEdges As EdgeMesh
    Public WallEdges As EdgeMesh
    Public Color As Integer
    Public WireColor As Integer

    Public Sub New()
    End Sub

    Public Sub Generate(_points As Drawing.PointF(), _offset As Vector3, _height As Single, axisX As Integer, axisY As Integer)
    End Sub

    Public Sub Translate(_delta As Vector3)
    End Sub

    Public Sub Scale(_delta As Single, _center As Vector3)
    End Sub

    ''' <summary>
    ''' Unlike Mesh.Rotate, this takes no axis flags.
    ''' </summary>
    Public Sub Rotate(angle As Single, _center As Vector3)
    End Sub

    Public Function IntersectsRay(_p0 As Vector3, _p1 As Vector3) As Tuple(Of Boolean, Vector3, Single, Vector3)
        ' Returns Nothing; callers must check before unpacking.
        Return Nothing
    End Function

End Class
