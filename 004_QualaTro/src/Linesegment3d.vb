' Holds value types for 3D points and line segments. PointThreeD keeps a double-precision true
' position (vectordbl3). linesegment3d and linesegment3d_Sorted expose their endpoints as
' single-precision Vector3 by converting that true position. linesegment3d's constructors take
' Vector3, vectordbl3 or PointF input, and each one builds PointThreeD endpoints. The other
' serializable structures pair an icon type with a colour, or carry position and vertex-format
' data.
Imports System.Drawing
Imports System.Math
Imports SharpDX
Imports System.Windows.Forms

<Serializable>
Public Structure IconList
    Public e As iconTypes
    Public c As System.Drawing.Color

    Public Sub New(_iType As iconTypes, _colour As System.Drawing.Color)
        e = _iType
        c = _colour
    End Sub
End Structure

<Serializable>
Public Structure linesegment3d_Sorted
    Public start As PointThreeD
    Public endp As PointThreeD

    Public Overrides Function Equals(obj As Object) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' The start as a single-precision vector of its true position, as SortByLineSegment reads it.
    ''' </summary>
    Public ReadOnly Property p0 As Vector3
        Get
            ' Narrows the double-precision position to single precision through vectordbl3's
            ' conversion to Vector3, so very large or finely spaced coordinates can lose detail
            ' here.
            Return CType(start.TruePos, Vector3)
        End Get
    End Property

    ''' <summary>
    ''' The end as a single-precision vector of its true position.
    ''' </summary>
    Public ReadOnly Property p1 As Vector3
        Get
            Return CType(endp.TruePos, Vector3)
        End Get
    End Property
End Structure

<Serializable>
Public Structure TypeGeometryArray
    Implements ICloneable

    Dim elementCount As Integer

    ''' <summary>
    ''' Because the structure is a value type, Return Me hands back a copy, and the clone shares no
    ''' storage with the original.
    ''' </summary>
    Public Function Clone() As TypeGeometryArray
        Return Me
    End Function

    ''' <summary>
    ''' The ICloneable form returns that same copy boxed as Object.
    ''' </summary>
    Private Function ICloneable_Clone() As Object Implements ICloneable.Clone
        Return Clone()
    End Function
End Structure

<Serializable>
Public Structure PositionNormalColored
    Public Sub New(position As Vector3, normal As Vector3, colour As Integer)


    End Sub

    Public Shared ReadOnly Property format As SharpDX.Direct3D9.VertexFormat
    Public Shared ReadOnly Property stride As Integer
    Public ReadOnly Property X As Single
    Public ReadOnly Property Y As Single
    Public ReadOnly Property Z As Single
End Structure

<Serializable>
Public Structure PositionColoredTextured
    Public Sub New(position As Vector3, color As Integer, textureCoordinates As PointF)


    End Sub

    Public Shared ReadOnly Property stride As Integer
    Public Shared ReadOnly Property format As SharpDX.Direct3D9.VertexFormat
    Public Property X As Single
    Public Property Y As Single
    Public Property Z As Single
End Structure

''' <summary>
''' A point whose only stored state is its double-precision true position; both constructors set it.
''' </summary>
Public Structure PointThreeD
    Public Sub New(p As Vector3)
        ' Widens each single component to Double, so a point built this way is no more precise
        ' than the Vector3 it came from.
        TruePos = New vectordbl3(p.X, p.Y, p.Z)
    End Sub

    Public Sub New(p As vectordbl3)
        TruePos = p
    End Sub

    ''' <summary>
    ''' The true (model) elevation of the point.
    ''' </summary>
    Public ReadOnly Property Y As Double
        Get
            Return TruePos.y
        End Get
    End Property

    Public Sub RecalculatePLocal()

    End Sub

    Public Function GetTruePosFromOldTruncate() As vectordbl3

    End Function

    ''' <summary>
    ''' PointThreeD is a value type, so changing TruePos on a copy, such as one returned by a
    ''' property, leaves the stored point unchanged.
    ''' </summary>
    Public Property TruePos As vectordbl3

    Public Sub Rotate(angle As Single, centre As Vector3)

    End Sub

    Public Shared Operator =(c As PointThreeD, d As PointThreeD) As Boolean

    End Operator

    Public Shared Operator <>(c As PointThreeD, d As PointThreeD) As Boolean

    End Operator

End Structure

Public Structure linesegmentLocal
    Dim start As Vector3

    Dim endp As Vector3

    Public Sub New(p0 As Vector3, p1 As Vector3)


    End Sub

    Public Function length() As Single

    End Function

End Structure


''' <summary>
''' Both endpoints are PointThreeD values held inline, so copying or serializing a segment carries
''' both true positions with it.
''' </summary>
<Serializable>
Public Structure linesegment3d
    Dim start As PointThreeD

    Dim endp As PointThreeD


    ''' <summary>
    ''' Each endpoint is wrapped in a PointThreeD, so the segment keeps double-precision true
    ''' positions even from single-precision input.
    ''' </summary>
    Public Sub New(p0 As Vector3, p1 As Vector3)
        start = New PointThreeD(p0)
        endp = New PointThreeD(p1)
    End Sub

    Public Sub New(p0 As vectordbl3, p1 As vectordbl3)
        start = New PointThreeD(p0)
        endp = New PointThreeD(p1)
    End Sub

    ''' <summary>
    ''' A flat segment: each PointF gives X and Y, and Z is 0.
    ''' </summary>
    Public Sub New(p0 As PointF, p1 As PointF)
        ' For example, PointF (1.5, 2) and (3, 4) become endpoints (1.5, 2, 0) and (3, 4, 0)
        ' through the Vector3 constructor.
        Me.New(New Vector3(p0.X, p0.Y, 0), New Vector3(p1.X, p1.Y, 0))
    End Sub

    ''' <summary>
    ''' The start as a single-precision vector of its true position; setting it replaces the start.
    ''' </summary>
    Public Property P0 As Vector3
        Get
            Return CType(start.TruePos, Vector3)
        End Get
        Set(value As Vector3)
            ' Setting replaces the whole start point with one widened from the Vector3. Since the
            ' segment is a structure, setting P0 on a copy, such as an element read out of a list,
            ' does not update the stored segment.
            start = New PointThreeD(value)
        End Set
    End Property

    ''' <summary>
    ''' The end as a single-precision vector of its true position; setting it replaces the end.
    ''' </summary>
    Public Property P1 As Vector3
        Get
            Return CType(endp.TruePos, Vector3)
        End Get
        Set(value As Vector3)
            ' The end is replaced the same way, with the same copy rule for segments held in
            ' collections.
            endp = New PointThreeD(value)
        End Set
    End Property

    Public Function ToLocal() As linesegmentLocal

    End Function

    Public Function ToTrue() As lineSegmentTrue

    End Function

    Public Sub RecalculateLocalVectors()


    End Sub

    Public Function midLocal() As Vector3
    End Function

    Public Function gradientLocal() As Single
    End Function

    Public Function gradientTrue() As Double
    End Function

    Public Function midTrue() As vectordbl3

    End Function

    Public Function midTrueWeighted(iconPos As Single) As vectordbl3

    End Function

    Public Function vectorLocalNormal() As Vector3

    End Function

    Public Function vectorLocal() As Vector3
    End Function

    Public Function angleLocal() As Double

    End Function
    Public Function angleLocalXZ() As Double

    End Function

    Public Function angleLocalYZ() As Double

    End Function

    Public Function angleLocalPos45Neg135Z() As Double

    End Function

    Public Function angleLocalNeg45Pos135Z() As Double

    End Function


    Public Function partialPointbyDistance(distance As Single) As Vector3

    End Function

    Public Function partialPointbyFraction(fraction As Single) As Vector3

    End Function


    Public Function lengthlocal() As Single
    End Function

    Public Function lengthTrue() As Double


    End Function

    Public Sub rotate(angle As Single, centre As Vector3)


    End Sub

    Function VerticalSpan() As Single

    End Function
    Public Function equalStrict(compare As linesegment3d) As Boolean

    End Function

    Public Shared Operator =(a As linesegment3d, b As linesegment3d) As Boolean

    End Operator

    Public Shared Operator <>(a As linesegment3d, b As linesegment3d) As Boolean

    End Operator

    Public Overrides Function ToString() As String

    End Function
End Structure
