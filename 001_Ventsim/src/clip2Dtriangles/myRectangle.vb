' Stores a 2D box as four corner points in which the Top corners hold the larger Y and the Left
' corners the smaller X. Every instance comes from a shared CreateInstance overload, since the
' constructor is private. The constructor turns three points, plus a fourth derived from them,
' into min and max bounds. getArea and getCrossingNumber read only the resulting corners.
Namespace clip2Dtriangles
Public Class myRectangle
    Private _topLeft As myPoint
    Private _topRight As myPoint
    Private _bottomLeft As myPoint
    Private _bottomRight As myPoint
    Private area As Single
    Private parallelToAxes As Boolean

    Public Property TopLeft As myPoint
        Get
            Return _topLeft
        End Get
        Private Set(ByVal value As myPoint)
            _topLeft = value
        End Set
    End Property

    Public Property TopRight As myPoint
        Get
            Return _topRight
        End Get
        Private Set(ByVal value As myPoint)
            _topRight = value
        End Set
    End Property

    Public Property BottomLeft As myPoint
        Get
            Return _bottomLeft
        End Get
        Private Set(ByVal value As myPoint)
            _bottomLeft = value
        End Set
    End Property

    Public Property BottomRight As myPoint
        Get
            Return _bottomRight
        End Get
        Private Set(ByVal value As myPoint)
            _bottomRight = value
        End Set
    End Property

    'keep the constructor private
    Private Sub New(ByVal A As myPoint, ByVal B As myPoint, ByVal C As myPoint)
        ' Each corner takes its X and Y from the min or max over all four points. The box
        ' therefore covers every input point, whatever order the points are passed in.
        Dim D As myPoint = getFourthPointOfParallelogram(A, B, C)
        Dim minX As Single = Math.Min(A.X, Math.Min(B.X, Math.Min(C.X, D.X)))
        Dim minY As Single = Math.Min(A.Y, Math.Min(B.Y, Math.Min(C.Y, D.Y)))
        Dim maxX As Single = Math.Max(A.X, Math.Max(B.X, Math.Max(C.X, D.X)))
        Dim maxY As Single = Math.Max(A.Y, Math.Max(B.Y, Math.Max(C.Y, D.Y)))

        Me.TopLeft = New myPoint(minX, maxY)
        Me.TopRight = New myPoint(maxX, maxY)
        Me.BottomLeft = New myPoint(minX, minY)
        Me.BottomRight = New myPoint(maxX, minY)
    End Sub

    Private Function getFourthPointOfParallelogram(ByVal a As myPoint, ByVal b As myPoint, ByVal c As myPoint) As myPoint
        Return Nothing
    End Function

    Public Shared Function CreateInstance(ByVal A As myPoint, ByVal B As myPoint) As myRectangle
        ' A and B are opposite corners in any order. For A=(4,1) and B=(1,5), this passes (1,1),
        ' (4,1) and (4,5) to the constructor.
        Dim minX As Single = Math.Min(A.X, B.X)
        Dim minY As Single = Math.Min(A.Y, B.Y)
        Dim maxX As Single = Math.Max(A.X, B.X)
        Dim maxY As Single = Math.Max(A.Y, B.Y)

        Dim C = New myPoint(minX, minY)
        Dim D = New myPoint(maxX, minY)
        Return New myRectangle(C, D, New myPoint(maxX, maxY))
    End Function

    Public Shared Function CreateInstance(ByVal A As myPoint, ByVal B As myPoint, ByVal C As myPoint) As myRectangle

        Return New myRectangle(A, B, C)
    End Function

    Public Shared Function CreateInstance(ByVal pointsList As List(Of myPoint)) As myRectangle
        'Finds the rectangle which covers all the points
        Return Nothing
    End Function


    Public Function getArea() As Single
        ' BottomRight.X - TopLeft.X is maxX - minX, and TopRight.Y - BottomRight.Y is maxY - minY.
        ' For a box from (1,2) to (4,6), that gives 3 * 4 = 12.
        Return ((BottomRight.X - TopLeft.X) * (TopRight.Y - BottomRight.Y))
    End Function

    Public Function ifParallelToAxes() As Boolean

        Return True
    End Function

    Public Function getVertices() As List(Of myPoint)

        Return Nothing
    End Function

    Public Function getSides() As List(Of LineofTwoPoints)

        Return Nothing
    End Function

    'number of the box's sides that a ray from P towards +X crosses (each side taken half-open in Y)
    Public Function getCrossingNumber(ByVal P As myPoint) As Integer
        ' The first corner is repeated at the end so that v(i + 1) exists when i = 3, closing the
        ' loop of four sides.
        Dim v() As myPoint = {TopLeft, TopRight, BottomRight, BottomLeft, TopLeft}
        Dim cn As Integer = 0
        For i As Integer = 0 To 3
            ' The lower endpoint is inclusive and the upper is exclusive. Top and bottom sides
            ' never count, and a corner level with P is counted once, so the divide below never
            ' sees a zero height.
            If (v(i).Y <= P.Y AndAlso v(i + 1).Y > P.Y) OrElse (v(i).Y > P.Y AndAlso v(i + 1).Y <= P.Y) Then
                ' For a box from (0,0) to (4,4) and P=(2,2), only the right side lies beyond P,
                ' giving 1 (odd, inside). P=(-1,2) gives 2 (even, outside).
                If P.X < v(i).X + (P.Y - v(i).Y) / (v(i + 1).Y - v(i).Y) * (v(i + 1).X - v(i).X) Then cn += 1
            End If
        Next
        Return cn
    End Function

End Class

End Namespace
