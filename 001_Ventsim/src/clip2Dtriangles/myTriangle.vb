' Describes a triangle in the plane through a list of three myPoint vertices and an area field.
' New is private, so callers get instances from the two shared CreateInstance overloads, one
' taking three points and one a list. The remaining public methods each take a myRectangle and
' answer with a Boolean or a List(Of myTriangle).
Namespace clip2Dtriangles
Public Class myTriangle
    Private vertices As List(Of myPoint) 'set of 3 points
    Private area As Single
    ''' <summary>
    ''' Private, so every instance must come from a CreateInstance overload of this class.
    ''' </summary>
    Private Sub New(ByVal A As myPoint, ByVal B As myPoint, ByVal C As myPoint)

    End Sub

    Private Shared Function area3Points(ByVal a As myPoint, ByVal b As myPoint, ByVal c As myPoint) As Single

        Return 0
    End Function

    'can also be defined with a List of myPoints given as first three points
    Public Shared Function CreateInstance(ByVal pointsList As List(Of myPoint)) As myTriangle

        Return Nothing
    End Function

    Public Shared Function CreateInstance(ByVal A As myPoint, ByVal B As myPoint, ByVal C As myPoint) As myTriangle
        Return Nothing
    End Function

    Public Function getArea() As Single
        Return Nothing
    End Function

    Public Function getVertices() As List(Of myPoint)
        Return Nothing
    End Function

    Public Function ifContainedIn(ByVal rect As myRectangle) As Boolean
        Return True
    End Function

    Public Function getClippedTrianglesInside(ByVal rect As myRectangle) As List(Of myTriangle)

        Return Nothing
    End Function

    'for debugging purposes : detect bug in some triangles
    Public Function getClippedTrianglesInsidedebug(ByVal rect As myRectangle) As Boolean

        Return True
    End Function


    Public Function getClippedTrianglesOutside(ByVal rect As myRectangle) As List(Of myTriangle)

        Return Nothing
    End Function


End Class
End Namespace
