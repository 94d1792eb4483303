' Describes a door as three meshes (bottom, top, sides) with matching edge meshes, an Arrow,
' closed and open colors, and private size, opening and flow-direction state. Generate takes a
' start position, a line direction, dimensions, an extra length, an opening percentage and an
' outward-opening flag. Translate, Scale and Rotate take a delta, a factor or an angle about a
' center. IntersectsRay takes two points and returns a Boolean, a point and a Single.
Imports QualaTro
Imports SharpDX
Imports System.Math
Imports ceometric.ComputationalGeometry.Datatypes.Vertex
Imports ceometric.ComputationalGeometry.Datatypes.Mesh
Imports ceometric.ComputationalGeometry.Datatypes.Edge
Imports ceometric.ComputationalGeometry.Hull

Public Class Door

    Public Color As Integer
    Public OpenColor As Integer

    Public Bottom As Mesh
    Public Top As Mesh
    Public Sides As Mesh

    Public BottomEdges As EdgeMesh
    Public TopEdges As EdgeMesh
    Public SideEdges As EdgeMesh

    Public ArrowGeometry As Arrow

    Private _lineLength As Single
    Private _width As Single
    Private _height As Single
    Private _openingPercentage As Single
    Private _extraLength As Single
    Private _flowReversed As Boolean

    Public Sub New()
    End Sub

    Public Sub Generate(startPos As Vector3, lineVector As Vector3, width As Single, height As Single, length As Single, extraLength As Single, openingPercentage As Single, opensOutwards As Boolean)
    End Sub


    ''' <summary>
    ''' Returns True for either argument and leaves _flowReversed as it was.
    ''' </summary>
    Public Function SetFlowReversed(reversed As Boolean) As Boolean
        Return True
    End Function

    Public Function IntersectsRay(_p0 As Vector3, _p1 As Vector3) As Tuple(Of Boolean, Vector3, Single)
        ' Returns Nothing, so callers must test for Nothing before unpacking the tuple.
        Return Nothing
    End Function

    Public Sub Translate(_delta As Vector3)
    End Sub

    Public Sub Scale(_delta As Single, _center As Vector3)
    End Sub

    Public Sub Rotate(angle As Single, _center As Vector3)
    End Sub

End Class
