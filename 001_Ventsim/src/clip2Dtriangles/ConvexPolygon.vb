Namespace clip2Dtriangles
Public Class ConvexPolygon
    Private _vertices As List(Of myPoint)

    Public Property vertices As List(Of myPoint)
        Get
            Return _vertices
        End Get
        Private Set(ByVal value As List(Of myPoint))
            _vertices = value
        End Set
    End Property

    ''' <summary>
    ''' Keeps the caller's list itself, not a copy, so later changes the caller makes to that list
    ''' show up in vertices.
    ''' </summary>
    Public Sub New(ByVal points As List(Of myPoint), ByVal areVerticesOrdered As Boolean)
        'If Areverticesordered=true : it is assumed that the points are given in order of edges; else order them
        Me.vertices = points
    End Sub

    Public Function getClippedPolygonInside(ByVal rect As myRectangle) As ConvexPolygon
        Return Nothing
    End Function

    'triangulate even if not convex polygon
    Public Function triangulate() As List(Of myTriangle)
        Return Nothing
    End Function
End Class

End Namespace
