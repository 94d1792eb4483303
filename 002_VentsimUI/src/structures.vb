' Defines small value types for the UI: index/value pairs, graph-search entries, dynamic-queue
' entries, cell info, 2D line segments, an index-to-segment mapping, vent-log list items and
' records, and extra fields for two partial structures. They hold data and are filled only through
' their constructors or by direct field access. Being Structures, they are copied on assignment,
' so changing a field on a copy leaves the original unchanged. The ones marked Serializable can go
' through .NET serialization by value.
Imports SharpDX
Imports VentsimData


<Serializable()>
Public Structure point2ID
    ''' <summary>
    ''' The position the value belongs to; the constructor stores both without checks.
    ''' </summary>
    Public index As Integer
    Public value As Double

    Public Sub New(_index As Integer,
              _value As Double)
        index = _index
        value = _value
    End Sub

    ''' <summary>The value in single precision (Point2IDSortFbyValue sorts by it).</summary>
    Public ReadOnly Property valueF As Single
        Get
            ' CSng narrows the Double to about seven significant digits, so 1.23456789 reads back
            ' as about 1.234568, and magnitudes beyond the Single range become infinity.
            Return CSng(value)
        End Get
    End Property

End Structure

<Serializable()>
Public Structure point3ID
    Public index As Integer
    Public value As Double
    ''' <summary>
    ''' Stored exactly as passed; no range is enforced here.
    ''' </summary>
    Public direction As Integer

    Public Sub New(_index As Integer,
              _value As Double,
              _direction As Integer)
        index = _index
        value = _value
        direction = _direction
    End Sub
End Structure

<Serializable()>
Public Structure dykstraNode
    Public graphDistance As Double
    Public nodeID As Integer

    ''' <summary>
    ''' The distance comes first in the argument list, matching the field order.
    ''' </summary>
    Public Sub New(ByVal distance As Double, node As Integer)
        Me.graphDistance = distance
        Me.nodeID = node
    End Sub
End Structure

<Serializable()>
Public Structure typeDynamicQueue
    ''' <summary>The dates and plank flags SortTimeQueue orders entries by.</summary>
    Public dateStartDynamics, dateEnd As Date
    Public PlankDim, PlankFS, PlankRamp As Boolean

    Public timeInQueue As Double
    Public timeOld As Double
    Public cells As Integer
    Public fraction As Single
    Public index As Integer
    ''' <summary>
    ''' Only the timing, fraction, index and cell fields are set; the dates keep their default value
    ''' and the three plank flags stay False until assigned. Note the argument order: fraction comes
    ''' before index, and cells comes last.
    ''' </summary>
    Public Sub New(_timeInQueue As Double,
                   _timeOld As Double,
                   _fraction As Single,
                   _index As Integer,
                   _cells As Integer)

        timeInQueue = _timeInQueue
        timeOld = _timeOld
        cells = _cells
        fraction = _fraction
        index = _index

    End Sub

    Public Overrides Function ToString() As String
        ' Each time is rounded to two decimals, and so is the difference. For example, new 3.456
        ' and old 1.2 print as new:3.46, old:1.20 and diff:2.26.
        Return String.Format("queueTimes: new:{0:F2}   old:{1:F2}  diff:{2:F2}", timeInQueue, timeOld, timeInQueue - timeOld)
    End Function
End Structure

<Serializable()>
Public Structure typeDynaCellInfo
    Public cellNumbers As Single
    Public cellTime As Single
    Public cellMass As Single


    ''' <summary>
    ''' The arguments map in order: x to cellNumbers, y to cellTime and z to cellMass.
    ''' </summary>
    Public Sub New(x As Single, y As Single, z As Single)
        cellNumbers = x
        cellTime = y
        cellMass = z
    End Sub
End Structure

<Serializable()>
Public Structure lineSegment2d
    Public P0 As PointF
    Public P1 As PointF

    Public Sub New(ByVal p0 As PointF, p1 As PointF)
        Me.P0 = p0
        Me.P1 = p1

    End Sub

    ''' <summary>
    ''' Drops each vector's Y and keeps X and Z, which projects onto the X-Z plane. For example,
    ''' (1,5,2) to (3,7,4) becomes the segment (1,2) to (3,4).
    ''' </summary>
    Public Sub New(ByVal p0 As Vector3, p1 As Vector3)
        Me.P0 = New PointF(p0.X, p0.Z)
        Me.P1 = New PointF(p1.X, p1.Z)
    End Sub
End Structure

Public Structure typeMultiFluxToVentsimIndex
    Public VentsimIndex As Integer
    Public AirwaySegment As TypeMFAirwaySegment
    Public Sub New(IndexVal As Integer, SegmentVal As TypeMFAirwaySegment)
        VentsimIndex = IndexVal
        AirwaySegment = SegmentVal
    End Sub

End Structure


Public Structure TypeVentLogComboPair
    Public text As String
    Public units As String
    Public value As Integer
    Public upper As Single
    Public lower As Single

    ''' <summary>
    ''' Lower comes before upper in the arguments. The mixed-case Upper and Lower still set the
    ''' upper and lower fields, because Visual Basic names are case-insensitive.
    ''' </summary>
    Public Sub New(v As Integer, t As String, u As String, Lo As Single, Up As Single)
        value = v
        text = t
        units = u
        Upper = Up
        Lower = Lo
    End Sub

    ''' <summary>
    ''' Only the label is returned, so a list control that displays items by ToString shows the text
    ''' without value, units or bounds.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return text

    End Function

End Structure

Public Structure TypeVentLogRecordVal
    Public RecordUnits As String
    Public Comments As String
    Public RecordedBy As Integer
    Public Location As Integer
    Public SensorType As Integer
    Public DateTimeVal As DateTime
    Public RecordValue As Single
    Public GroupID As Integer
    Public ReasonForReading As String
    Public Activity As String
    Public SiteStatus As String
    Public RespiratoryProtection As String
    Public PersonnelPresent As String
    Public X As Single
    Public Y As Single
    Public Z As Single

    Public Sub New(RU As String, C As String, RB As Integer, L As Integer, ST As Integer, DTV As DateTime, RV As Single,
                   GID As Integer, ReasonVal As String, ActivityVal As String, SiteStatusVal As String, RespiratoryProtectionVal As String, PersonnelPresentVal As String, Xval As Single, Yval As Single, Zval As Single)
        RecordUnits = RU
        Comments = C
        RecordedBy = RB
        Location = L
        SensorType = ST
        RecordValue = RV
        DateTimeVal = DTV
        GroupID = GID
        ReasonForReading = ReasonVal
        Activity = ActivityVal
        SiteStatus = SiteStatusVal
        RespiratoryProtection = RespiratoryProtectionVal
        PersonnelPresent = PersonnelPresentVal
        ' The lowercase x, y and z resolve to the X, Y and Z fields, since Visual Basic ignores
        ' case in names.
        x = Xval
        y = Yval
        z = Zval


    End Sub

End Structure

Public Structure TypeVentLogPQSurveyVal
    Public RecordUnits As String
    Public Comments As String
    Public RecordedBy As Integer
    Public Location As Integer
    Public DateTimeVal As DateTime
    Public PressureValue As Single
    Public QuantityValue As Single
    Public LengthValue As Single
    Public Resitance As Single
    Public ResistanceLength As Single
    Public GroupID As Integer
    Public ReasonForReading As String
    Public Activity As String
    Public SiteStatus As String
    Public RespiratoryProtection As String
    Public PersonnelPresent As String


    Public Sub New(RU As String, C As String, RB As Integer, L As Integer, DTV As DateTime, P As Single, Q As Single, LEN As Single, R As Single, RL As Single,
    GID As Integer, ReasonVal As String, ActivityVal As String, SiteStatusVal As String, RespiratoryProtectionVal As String, PersonnelPresentVal As String)
        RecordUnits = RU
        Comments = C
        RecordedBy = RB
        Location = L


        Resitance = R
        ResistanceLength = RL
        GroupID = GID
        ReasonForReading = ReasonVal
        Activity = ActivityVal
        SiteStatus = SiteStatusVal
        RespiratoryProtection = RespiratoryProtectionVal
        PersonnelPresent = PersonnelPresentVal

        DateTimeVal = DTV
        PressureValue = P
        QuantityValue = Q
        LengthValue = LEN

    End Sub

End Structure

Public Structure TypeVentLogGroupComboPair
    Public text As String
    Public value As Integer

    Public Sub New(v As Integer, t As String)
        value = v
        text = t
    End Sub

    Public Overrides Function ToString() As String
        ' Value 3 with text Return gives "3)  Return " with two spaces after the parenthesis and
        ' one trailing space.
        Return String.Format("{0})  {1} ", value, text)
    End Function


End Structure

Public Structure TypeVentLogLocationCombo
    Public text As String
    Public value As Integer
    Public Area As Single
    Public AreaUnits As String
    Public GroupID As Integer
    Public X As Single
    Public Y As Single
    Public Z As Single


    ''' <summary>
    ''' Only the value and text are required. Area and coordinates default to 0, the group to 0, and
    ''' the area units to a single space.
    ''' </summary>
    Public Sub New(v As Integer, t As String, Optional a As Single = 0, Optional aU As String = " ", Optional GID As Integer = 0, Optional Xval As Single = 0, Optional Yval As Single = 0, Optional Zval As Single = 0)


        value = v
        Area = a
        AreaUnits = aU
        text = t
        GroupID = GID
        X = Xval
        Y = Yval
        Z = Zval
    End Sub

    Public Overrides Function ToString() As String
        ' A text of exactly one space prints only the bracketed value, so 7 gives "(7)". Any other
        ' text, such as Main, gives "(7)  Main". A Nothing text compares as empty rather than as a
        ' space, so it takes the second branch.
        If text = " " Then
            ' Assigning to the function name sets the return value, which is returned when End
            ' Function is reached.
            ToString = String.Format("({0})", value)
        Else
            ToString = String.Format("({0})  {1}", value, text)
        End If

    End Function


End Structure

''' <summary>
''' The sort keys of a mesh entry (ResSort): its assigned resistance, whether it is an end
''' bulkhead, and its fixed height.
''' </summary>
Partial Public Structure meshStructure
    Public assignedRes As Single
    Public IsEndBulkhead As Boolean
    Public fixedHeight As Single
    ''' <summary>The region and height SortCustom.ResSort bundles entries by.</summary>
    Public Region As Integer
    Public Y As Single
End Structure

''' <summary>
''' The camera distance of a text entry (TextSortHiLow, TextSortLowHi).
''' </summary>
Partial Public Structure indexTextStructure
    Public distFromCamera As Single
    ''' <summary>The height and northing SortCustom.TextSortHiLow and TextSortLowHi order by.</summary>
    Public y, z As Single
End Structure
