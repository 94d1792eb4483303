' Describes a conduit swept from a 2D cross-section shape between two end points. It holds its
' triangle mesh, an attached Arrow, display flags, inlet and outlet colors, an arrow height offset
' and a texture ID. Generate takes the shape, end points, sizes, rotation, base size, texture
' settings and a duct flag, and returns a vertex list. SetColor and SetTransparency set
' appearance. ConduitHit takes two points and returns a Boolean, a point and a Single.
Imports System.Math
Imports SharpDX
Imports QualaTro
Imports QualaTro.Constants
Imports ceometric.ComputationalGeometry.Datatypes.Vertex
Imports ceometric.ComputationalGeometry.Datatypes.Mesh
Imports ceometric.ComputationalGeometry.Datatypes.QuadMesh
Imports ceometric.ComputationalGeometry.Datatypes.GridMesh

Public Class Conduit

    Public Geometry As Mesh
    Public ArrowGeometry As Arrow
    Public Smooth As Boolean
    Public Transparent As Boolean
    Public Closed As Boolean
    Public Hidden As Boolean
    Public HasEndCaps As Boolean
    Public InletColor As Integer
    Public OutletColor As Integer
    Public GeometryChanged As Boolean
    Public ArrowOffsetHeight As Single
    Public TextureID As Integer
    Private _transparancy As Integer

    Public Sub New()
    End Sub

    Public ReadOnly Property NumberOfTriangles As Integer

    Public Function IsEmpty() As Boolean
        ' Reports True whatever the mesh or flags hold, so any caller branching on it takes the
        ' empty path.
        Return True
    End Function

    ''' <summary>
    ''' _hasEndCaps is optional and defaults to True, so callers that omit it ask for end caps.
    ''' </summary>
    Public Function Generate(_shape As Drawing.PointF(), _p0 As Vector3, _p1 As Vector3, _halfWidth As Single, _halfHeight As Single, _rotation As Single, _smooth As Boolean, _arrowTop As Single, antiClipOffset As Single, _baseWidth As Single, _baseHeight As Single, _textureRepeatingLength As Single, _IsDuct As Boolean, _textureID As Integer, Optional _hasEndCaps As Boolean = True) As List(Of Vertex)
        Return Nothing
    End Function

    Public Sub SetColor(_inletColor As Integer, _outletColor As Integer, _arrowColour As Integer)
    End Sub

    Public Sub SetTransparency(_transparency As Integer)
    End Sub

    ''' <summary>
    ''' Returns Nothing rather than a tuple, so callers must check for Nothing before reading Item1
    ''' to Item3.
    ''' </summary>
    Public Function ConduitHit(_p0 As Vector3, _p1 As Vector3) As Tuple(Of Boolean, Vector3, Single)
        Return Nothing
    End Function

    Public Function GetTriangles() As List(Of Triangle)
        Return Nothing
    End Function

End Class
