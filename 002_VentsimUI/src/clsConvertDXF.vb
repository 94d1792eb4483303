' Groups geometry routines that work on a public list of ShadowTriangle objects, on Vector3 points
' and line segments, and on integer grids used when slicing a floor. Point positions are gathered
' into a dictionary keyed by Vector3 that maps each position to every index found there.
' Coordinates within one millionth of zero are snapped to exactly zero. The grid routines pass
' Integer(,) matrices between each other, mostly ByRef, so one routine may hand back a different
' array in the caller's variable.
Imports VentsimObjects
Imports SharpDX
Imports QualaTro

Public Class clsConvertDXF
    ''' <summary>
    ''' Public, so any caller holding this object can read or replace the whole triangle list, not
    ''' only its items.
    ''' </summary>
    Public triangles As List(Of ShadowTriangle)
    Public addPipeAutomatically As Boolean
    Private neighbourRows As Integer()
    Private neighbourColumns As Integer()
    Sub ConvertUsingSphere(ByVal windowshape As WindowBox, ByVal Is3D As Boolean)

    End Sub
    Sub CreatAirways()

    End Sub
    Sub CreateTriangles(ByVal windowshape As WindowBox, Optional all As Boolean = False)

    End Sub
    Sub MapTriangles()

    End Sub

    ''' <summary>
    ''' Collects, for each distinct position, every index passed in for it. The dictionary is a
    ''' reference type, so although it is passed ByVal the caller sees the added entries. Example:
    ''' index 3 at (1,2,0), then index 7 at (1,2,0), leaves one key mapped to {3, 7}. Passing index
    ''' 3 there again would store 3 twice, since List allows duplicates.
    ''' </summary>
    Sub addPointToDictionnary(ByVal points As Dictionary(Of Vector3, List(Of Integer)), ByVal index As Integer, ByVal position As Vector3)
        Dim point As List(Of Integer)
        ' The ContainsKey test covers a position's first occurrence: the Else branch reads
        ' points(position), and reading a missing key from a Dictionary throws
        ' KeyNotFoundException, so a new one-item list must be stored first.
        If points.ContainsKey(position) = False Then
            point = New List(Of Integer) From {index}
            points(position) = point
        Else
            points(position).Add(index)
        End If

    End Sub
    Function getLoopingPoints(ByVal tri As ShadowTriangle) As Vector3()

        Return Nothing

    End Function
    ''' <summary>
    ''' Overloads are picked by argument type, an array of points here and an array of
    ''' linesegmentLocal below; both return a Vector3 and two Single values together in one Tuple.
    ''' </summary>
    Function averagePoint(ByVal allPoints As Vector3()) As Tuple(Of Vector3, Single, Single)

        Return Nothing

    End Function
    Function averagePoint(ByVal allPoints As linesegmentLocal()) As Tuple(Of Vector3, Single, Single)

        Return Nothing

    End Function
    ''' <summary>
    ''' Vector3 is a structure, so original is a copy and the caller's value changes only if it
    ''' assigns the result. Each component is tested on its own with a strict less-than: (0.0000004,
    ''' 2.5, -0.0000009) becomes (0, 2.5, 0), while a component of exactly 0.000001 is kept.
    ''' </summary>
    Function SimplifyPoint(ByVal original As Vector3) As Vector3
        If Math.Abs(original.X) < 0.000001 Then original.X = 0
        If Math.Abs(original.Y) < 0.000001 Then original.Y = 0
        If Math.Abs(original.Z) < 0.000001 Then original.Z = 0
        Return original

    End Function

    Function equal(a As ShadowTriangle, b As ShadowTriangle) As Boolean

        Return True

    End Function
    Function SingleAirway(ByVal center As Vector3) As Vector3()

        Return Nothing

    End Function
    Function FindAllTriangleIntersection(ByVal center As Vector3, ByVal radius As Single) As List(Of linesegmentLocal)

        Return Nothing


    End Function

    Function FindNewSegmentTriangle(ByVal center As Vector3, ByVal radius As Single) As Vector3()

        Return Nothing

    End Function
    Function FindSphereLinesIntersection(ByVal center As Vector3, ByVal radius As Single, ByVal firstPoint As Boolean) As Vector3()


        Return Nothing
    End Function
    Function SegmentsSharePointTrue(ByVal segment1 As lineSegmentTrue, ByVal segment2 As lineSegmentTrue) As Boolean

        Return True

    End Function
    Function SegmentsSharePoint(ByVal segment1 As linesegmentLocal, ByVal segment2 As linesegmentLocal) As Boolean

        Return True
    End Function

    Sub PointCanBeLinkedWithoutCrossingDXF(ByVal p1 As Vector3, ByVal p2 As Vector3, ByVal radius As Single)


    End Sub

    Function Find2DLines(ByVal points As List(Of Vector3), ByVal insidesLines As List(Of linesegmentLocal)) As List(Of List(Of Vector3))
        Return Nothing
    End Function
    Function MakeSegmentsLoop(initialsegments As List(Of ceometric.VectorGeometry.Edge)) As List(Of List(Of linesegmentLocal))
        'make sure you give this function only segments that you are sure will make a loop
        Return Nothing
    End Function
    ''' <summary>
    ''' This overload is chosen when the argument is a List(Of linesegmentLocal). It returns loops
    ''' as lists of points, while the Edge overload above returns loops as lists of segments.
    ''' </summary>
    Function MakeSegmentsLoop(segments As List(Of linesegmentLocal)) As List(Of List(Of Vector3))
        ' A new list is built on every call, so the caller owns it and always receives a non-null
        ' result, even when segments is empty.
        Dim doneArray As New List(Of List(Of Vector3))
        Return doneArray

    End Function

    Function SegmentsSphereIntersection(ByVal center As Vector3, ByVal radius As Single, ByVal p0 As Vector3, ByVal p1 As Vector3) As Vector3

        Return Nothing

    End Function
    Function FindMiddlePointsFuseAll(ByVal tri As List(Of Integer), ByVal radius As Single) As Vector3()

        Return Nothing
    End Function

    Function GetAllPoints(ByVal tri As List(Of Integer)) As Vector3()

        Return Nothing

    End Function
    Function IsInside(ByVal center As Vector3, ByVal radiusSquared As Single, ByVal tri As Vector3) As Boolean

        Return True


    End Function
    Function distanceSquared(ByVal p0 As Vector3, ByVal p1 As Vector3) As Single

        Return 0
    End Function
    Function FixIntersection(ByVal CorrectLines As linesegmentLocal()) As Vector3


        Return Nothing
    End Function
    Sub FitAirwaysToDXF(selection As Integer())

    End Sub
    Sub MoveCommonPoint(ByVal nodeIndex As Integer, ByVal newPosition As Vector3)

    End Sub
    Sub MoveCommonPointByDistance(ByVal nodeIndex As Integer, ByVal movement As Vector3)


    End Sub
    Sub fitAirwayToDxfSlicing(index As Integer)

    End Sub
    ''' <summary>
    ''' Because airway is ByRef, the routine can assign a different Airway to the caller's variable,
    ''' not only change its members.
    ''' </summary>
    Sub MakeAirwayFitIntoAreaAndPerimeter(ByRef airway As Airway, ByVal area As Single, ByVal perimeter As Single, ByVal dimension As point2D)
    End Sub
    Function GetShapeArea(ByVal points As linesegmentLocal()) As Single
        Return 0
    End Function
    Function GetShapePerimeter(ByVal points As linesegmentLocal()) As Single
        Return 0
    End Function


    Function rotateSlices(ByVal points As linesegmentLocal(), ByVal normal As Vector3, ByVal index As Integer) As lineSegment2d()
        Return Nothing
    End Function


    Function GetDimensions(ByVal points As lineSegment2d()) As point2D

        Return Nothing

    End Function
    Function GetDimensions(ByVal points As Vector3()) As point2D
        Return Nothing
    End Function


    Function IsPointInBox(ByVal point As Vector3, ByVal min As Vector3, ByVal max As Vector3) As Boolean

        Return True
    End Function


    Function FindCloseByReference(index As Integer) As QualaTro.ReferenceIndex()
        Return Nothing
    End Function

    Function SliceEnd(ByVal index As Integer) As linesegmentLocal()()

        Return Nothing

    End Function

    Function GetFaces(ByVal index As Integer, ByVal width As Single, ByVal height As Single) As List(Of QualaTro.Triangle)()

        Return Nothing

    End Function
    Sub FitAirwayToDXFBruteForce(ByVal index As Integer)



    End Sub

    Function AirwayToDXfRelation(index As Integer, selectedReference As ReferenceIndex()) As sizeRelation

        Return Nothing


    End Function

    Sub ConvertFloorWithSkeletonisation(ByVal referenceList As QualaTro.ReferenceIndex(), ByVal box As lineSegment2d, ByVal insidePoint As point2D, ByVal zCoord As Single)
        'Box is a rectangle in which we will slice the floor
        'referenceList are the ways that compose the floor we are slicing


    End Sub

    ''' <summary>
    ''' Matrix parameters in these grid routines are ByRef. Arrays are already reference types, so
    ''' cell writes reach the caller either way; ByRef also lets a routine put a new array into the
    ''' caller's variable.
    ''' </summary>
    Private Function ThinMatrixInBox(ByRef matrix As Integer(,), box As lineSegment2d) As Integer(,)
        Return Nothing


    End Function
    Public Function IsPointDeletable(ByRef matrix As Integer(,), x As Integer, y As Integer, RightSide As Boolean) As Boolean


        Return True
    End Function
    Private Function CountNeighbours(ByRef matrix As Integer(,), x As Integer, y As Integer) As Integer
        Return Nothing

    End Function
    Private Sub FourLineDetector(ByRef matrix As Integer(,))


    End Sub
    Private Function IsEndPoint(ByRef matrix As Integer(,), x As Integer, y As Integer) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Unlike the other grid routines, this one takes the matrix ByVal. Cell writes still reach the
    ''' caller's array, but assigning a resized array to matrix would not change the caller's
    ''' variable.
    ''' </summary>
    Private Sub ScaleMatrix(ByVal matrix As Integer(,), factor As Single)

    End Sub
    Private Function ThinMatrixLeft(ByRef matrix As Integer(,), box As lineSegment2d) As Integer(,)
        Return Nothing
    End Function
    Private Function ThinMatrixRight(ByRef matrix As Integer(,), box As lineSegment2d) As Integer(,)
        Return Nothing
    End Function
    Private Sub CleanMatrix(ByRef matrix As Integer(,))

    End Sub
    Private Function CountTransitions(ByRef matrix As Integer(,), x As Integer, y As Integer) As Integer
        Return Nothing
    End Function
    Private Function CountFilledNeighbours(ByRef matrix As Integer(,), x As Integer, y As Integer) As Integer
        Return Nothing
    End Function
    Private Function BuildFloorMatrix(references As QualaTro.ReferenceIndex(), box As lineSegment2d, insidePoint As point2D) As Integer(,)
        Return Nothing
    End Function
    Private Function CreateEmptyMatrix(box As lineSegment2d) As Integer(,)
        Return Nothing
    End Function
    Public Sub PrintMatrix(ByVal matrix As Integer(,), ByVal fileNAme As String)

    End Sub

    Private Sub FillMatrixFromReferences(ByRef matrix As Integer(,), references As QualaTro.ReferenceIndex())

    End Sub


    Private Function IsCellInBox(box As lineSegment2d, x As Integer, y As Integer) As Boolean
        Return True
    End Function


    Private Sub FloodFillMatrix(ByRef matrix As Integer(,), startPoint As point2D)

    End Sub
    Private Function IsBranchPoint(ByRef matrix As Integer(,), x As Integer, y As Integer) As Boolean
        Return True
    End Function
End Class
