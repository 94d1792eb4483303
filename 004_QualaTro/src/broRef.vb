''' <summary>
''' Defines the mesh pieces: an Edge holds two Vertex objects and a Triangle three, each with an
''' Index. Constructors accept SharpDX.Vector3 positions, vectordbl3 true coordinates or existing
''' Vertex objects; the last form shares the given vertices instead of making new ones. Vertex keeps
''' lists of the triangles and edges that use it, and it orders and compares vertices by trueCoord
''' alone.
''' </summary>
Public Class Edge
    ''' <summary>
    ''' Vertices that creates this edge
    ''' </summary>
    Public Vertices() As Vertex
    Public Index As Integer

    Public Sub New()
    End Sub

    Public Sub New(_v0 As SharpDX.Vector3, _v1 As SharpDX.Vector3)
        Vertices = {New Vertex(_v0), New Vertex(_v1)}
    End Sub

    Public Sub New(_v0 As vectordbl3, _v1 As vectordbl3)
        Vertices = {New Vertex(_v0), New Vertex(_v1)}
    End Sub

    Public Sub New(_v0 As Vertex, _v1 As Vertex)
        Vertices = {_v0, _v1}
    End Sub
End Class

Public Class Triangle
    ''' <summary>
    ''' Vertices that Create this triangle
    ''' </summary>
    Public Vertices() As Vertex
    Public Index As Integer

    Public Sub New()
    End Sub

    Public Sub New(v0 As SharpDX.Vector3, v1 As SharpDX.Vector3, v2 As SharpDX.Vector3)
        Vertices = {New Vertex(v0), New Vertex(v1), New Vertex(v2)}
    End Sub

    Public Sub New(v0 As vectordbl3, v1 As vectordbl3, v2 As vectordbl3)
        Vertices = {New Vertex(v0), New Vertex(v1), New Vertex(v2)}
    End Sub

    Public Sub New(v0 As Vertex, v1 As Vertex, v2 As Vertex)
        Vertices = {v0, v1, v2}
    End Sub
End Class

Partial Public Class Vertex
    Implements IComparable(Of Vertex)

    ''' <summary>
    ''' Triangles that share this vertex
    ''' </summary>
    Public Triangles As List(Of Triangle)

    ''' <summary>
    ''' Edges that share this vertex
    ''' </summary>
    Public Edges As List(Of Edge)

    Public Sub New()
    End Sub

    Public Sub New(_position As SharpDX.Vector3)
        ' Only Position is set here; trueCoord, which CompareTo and Equals use, is left as it was.
        Position = _position
    End Sub

    Public Sub New(_truePosition As vectordbl3)
        trueCoord = _truePosition
    End Sub

    Public Function CompareTo(other As Vertex) As Integer Implements IComparable(Of Vertex).CompareTo
        Return If(trueCoord > other.trueCoord, 1, If(trueCoord < other.trueCoord, -1, 0))
    End Function

    Public Overloads Function Equals(other As Vertex) As Boolean
        ' This is an overload, not an override, so Object.Equals and GetHashCode are unchanged and
        ' default collection equality does not use it.
        Return trueCoord = other.trueCoord
    End Function
End Class
