Namespace clip2Dtriangles
''' <summary>
''' Origin, private2 and Slope can only be set inside this class, so a line cannot be changed from
''' outside once constructed.
''' </summary>
Public Class LineofTwoPoints
    Private _origin As myPoint
    ''' <summary>
    ''' Within this class, _private2 is set only by the copy constructor.
    ''' </summary>
    Private _private2 As myPoint
    Private _slope As Single

    Public Property Origin As myPoint
        Get
            Return _origin
        End Get
        Private Set(ByVal value As myPoint)
            _origin = value
        End Set
    End Property

    Public Property private2 As myPoint
        Get
            Return _private2
        End Get
        Private Set(ByVal value As myPoint)
            _private2 = value
        End Set
    End Property

    Public Property Slope As Single
        Get
            Return _slope
        End Get
        Private Set(ByVal value As Single)
            _slope = value
        End Set
    End Property

    Public Sub New(ByVal a As myPoint, ByVal b As myPoint)

    End Sub

    'We can provide the constructor for any two of the following parametres: a point ; slope; length 
    'Not define constructor using length. Slope may be infinite: indicating perpendicular to X-axis
    'Although, we want to exclude the case when both point as well as slope are given
    'We will use the following constructors: Line(Point) - makes a line of slope 1 ; Line(Point,Point) ; Line(Line) - to copy ; Line(Point,Slope)

    'copy constructor
    Public Sub New(l As LineofTwoPoints)
        ' Takes all three values from l; l must not be Nothing, or reading l.Origin throws a
        ' NullReferenceException.
        Me.Origin = l.Origin
        Me.private2 = l.private2
        Me.Slope = l.Slope
    End Sub

    ''' <summary>
    ''' Only Origin and Slope are set here, so private2 keeps its default value. Slope is stored as
    ''' given, infinity included.
    ''' </summary>
    Public Sub New(ByVal a As myPoint, ByVal slope As Single)
        Me.Origin = a
        Me.Slope = slope
    End Sub

    'Get Point at particular distance from origin
    Public Function getPointAtDistanceFromOrigin(ByVal dist As Single) As myPoint
        Return Nothing
    End Function

    'returns the point of intersection of the two given lines. 
    'In case the lines do not intersect, returns null
    Public Function getIntersectionWithLine(ByVal line2 As LineofTwoPoints) As myPoint
        Return Nothing
    End Function

    'gives the distance of the projection of the point P, on this line, from 'this.origin' ; let Q be the projection of P on this line, then distance is positive if  vector (OP) and vector(OQ) are in same direction ; and vice versa 
    Public Function getDistanceOf(ByVal P As myPoint) As Single
        Return Nothing
    End Function


    Public Function getMidPoint() As myPoint
        Return Nothing
    End Function

    'foot of the perpendicular from P to this line (through Origin with Slope; an infinite slope is a vertical line)
    Public Function getFoot(ByVal P As myPoint) As myPoint
        If Single.IsInfinity(Slope) Then Return New myPoint(Origin.X, P.Y)
        Dim t As Single = ((P.X - Origin.X) + (P.Y - Origin.Y) * Slope) / (1 + Slope * Slope)
        Return New myPoint(Origin.X + t, Origin.Y + t * Slope)
    End Function

    Public Function isPerpendicularTo(line2 As LineofTwoPoints) As Boolean


        'if one of the lines is parallel to x-axis, and other to y-axis, slope will become Inf and multiplication will give NaN

        Return True
    End Function


    'returns the set of vertices which are on the visible side of the given line
    'For this, we require to define "which side is visible". Thus, we need to define which side of a line is one and
    'and which is other. These are defined by One Point (to travel from given start point along the ray,
    'the end point would be on that side - as in clockwise)
    'For this also, when line is parallel to x-axis : and point is at infinity in (+x) direction - so that all points with (+y) will come on one side and vice versa; and when it is (-x)
    'when line is vertical, point is at infinity in (-y) direction
    'For the visibility of a line (i.e. visible side of two sides) we don't need a point at Infinity; difference of side of a point can be found by checking the determinant of the line 
    'If we want point at Infinity, then let: point at infinity denoted by a ray from(0,0) to (-inf,inf)
    'For side checking, we just need to check the direction of the ray, so that the details of the point are not important
    'Also, when we will check collinearity of three collinear points, we should treat the ray from (0,0) to (inf,-inf) collinear with ray from (0,0) to (-inf,+inf)

    'easy way to order points on a polygon : clockwise/anticlockwise : get them in order of their angles


    'Returns -1 when line is left of P
    '        +1 when right
    '        0 when on it
    Public Function whichSideIs(ByVal P As myPoint) As Integer
        Return Nothing
    End Function

    'returns the list of booleans; if visible - true; else - false;
    'assume that both line and point P are not infinite
    Public Function isOnSameSide(ByVal P As myPoint, given_side As Integer) As Boolean
        Return True
    End Function

    Public Function isOnOtherSide(ByVal P As myPoint, given_side As Integer) As Boolean
        Return True
    End Function

    'Assume that if all the vertices are invisible, they go out of scope. Thus, all the vertices given in the list for clipping will have at least one vertex visible.
    Public Function clipVertices(ByVal vertices As List(Of myPoint), ByVal visible_side As Integer) As List(Of myPoint)

        Return Nothing
    End Function

    Private Function VerticesAllVisible(ByVal PointsVisibilityList As List(Of Boolean), ByVal VisibleCount As Integer) As Boolean

        Return True
    End Function

    Private Shared Function IndexNext(ByVal current_index As Integer, ByVal list_length As Integer) As Integer

        Return Nothing
    End Function

    Private Shared Function IndexPrevious(ByVal current_index As Integer, ByVal list_length As Integer) As Integer

        Return Nothing
    End Function

End Class

End Namespace
