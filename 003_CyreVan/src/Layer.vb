Imports SharpDX
Imports SharpDX.Direct3D9
Imports System.Math
Imports QualaTro
Imports ceometric.ComputationalGeometry.Datatypes.Vertex
Imports ceometric.ComputationalGeometry.Datatypes.Mesh
Imports ceometric.ComputationalGeometry.Datatypes.Edge
Imports ceometric.ComputationalGeometry.Datatypes.TriangularMesh

Public Class Layer

    Public Geometry As Mesh
    Public EdgeGeometry As EdgeMesh
    'For smooth geometry, only store the colours of the triangles which the smooth geometry generated
    'This will allow the user to squash the smooth transition to simplify it (expand the region where 1 colour is used)
    'For non smooth geometry which is a list (conduits, apertures)
    'Store the colours of the mesh triangles as an array of 3 colours, which is used for each triangle in
    'Conduits.  (per triangle colours)
    Public Colors As List(Of Integer())
    Public EdgeColors As List(Of Integer())
    Public Elements3D As List(Of ReferenceElement)
    Public Elements2D As List(Of ReferenceElement)
    Public ElementsText As List(Of ReferenceElement)
    Public MeshData As New MeshData
    Private _texture As Direct3D9.Texture

    Public Sub New()
    End Sub


    Public Function IsEmpty() As Boolean
        Return True
    End Function

    Public Sub Translate(_delta As Vector3)
    End Sub

    Public Sub Scale(_delta As Single, _center As Vector3)
    End Sub

    ''' <summary>
    ''' All three axis flags must be passed here, while Mesh.Rotate and EdgeMesh.Rotate fall
    ''' back to Z only when they are left out.
    ''' </summary>
    Public Sub Rotate(angle As Single, _center As Vector3, ZAxis As Boolean, XAxis As Boolean, YAxis As Boolean)
    End Sub

    ''' <summary>
    ''' _refElement is Optional and defaults to Nothing, so a triangle can be added without a
    ''' reference element. _colors and _texturePoints are arrays supplied by the caller.
    ''' </summary>
    Public Sub AddTriangle(_v0 As Vector3, _v1 As Vector3, _v2 As Vector3, _colors As Integer(), _texturePoints As Vector2(), Optional _refElement As ReferenceElement = Nothing)
        MeshData.ReferenceTriangles.Elements.Add(MeshData.ReferenceTriangles.Elements.Count, New Triangle(_v0, _v1, _v2))
    End Sub


    ''' <summary>
    ''' As with AddTriangle, the edge may be added with no reference element.
    ''' </summary>
    Public Sub AddEdge(_v0 As Vector3, _v1 As Vector3, _colors As Integer(), Optional _refElement As ReferenceElement = Nothing)
        MeshData.ReferenceEdges.Elements.Add(MeshData.ReferenceEdges.Elements.Count, New Edge(_v0, _v1))
    End Sub

    Public Sub AddText(_text As ReferenceText, Optional _refElement As ReferenceElement = Nothing)
    End Sub

    ''' <summary>
    ''' Triangle and edge indices also have their own update methods, so either one can be
    ''' refreshed without the other.
    ''' </summary>
    Public Sub UpdateStoredIndices()
    End Sub

    Public Sub UpdateTrianglesStoredIndices()
    End Sub

    Public Sub UpdateEdgesStoredIndices()
    End Sub

    Public Property Texture As Direct3D9.Texture
        Get
            Return Nothing
        End Get
        Set(value As Direct3D9.Texture)
        End Set
    End Property

End Class
