' Defines the small value types, plus one class, that other code passes around for integer points,
' graph-search entries, queue entries, fan curves, survey and sensor log records, combo-box items,
' mouse state and 2D geometry. Almost every member is a public field filled by a positional
' constructor. Callers must pass arguments in each constructor's parameter order, and that order
' does not always match the field order. Several types override ToString to give a display label
' or a comma-joined form. Only the types marked Serializable can be written by a binary
' serializer.
Option Explicit On
''' <summary>
''' Store a point in 3d space, but this time as integers, storage for branches, etc.
''' </summary>
<Serializable()> _
Public Structure Point3

    ''' <summary>
    ''' Coordinates are Integer, so the caller must convert any fractional position before storing
    ''' it here.
    ''' </summary>
    Public x As Integer
    Public y As Integer
    Public z As Integer

    Public Sub New(ByVal x As Integer, ByVal y As Integer, ByVal z As Integer)
        Me.x = x
        Me.y = y
        Me.z = z
    End Sub

    ''' <summary>
    ''' Joins the three coordinates with commas and no spaces; for example, New Point3(4, -2, 7)
    ''' gives "4,-2,7".
    ''' </summary>
    Public Overrides Function toString() As String
        Return x.ToString + "," + y.ToString + "," + z.ToString
    End Function

End Structure

''' <summary>
''' Used in the packing algorithm (moving the connections around)
''' </summary>
<Serializable()> _
Public Structure point2ID

    ''' <summary>
    ''' Keeps an integer index beside a double value, so a list of these can be reordered by value
    ''' without losing which item each value belongs to.
    ''' </summary>
    Public index As Integer
    Public value As Double

    Public Sub New(ByVal _index As Integer, ByVal _value As Double)
        index = _index
        value = _value
    End Sub

End Structure

''' <summary>
''' Used to store node positions efficiently
''' </summary>
<Serializable()> _
Public Structure point3ID

    ''' <summary>
    ''' Extends the point2ID pairing with an Integer direction stored beside the index and value.
    ''' </summary>
    Public index As Integer
    Public value As Double
    Public direction As Integer

    Public Sub New(ByVal _index As Integer, ByVal _value As Double, ByVal _direction As Integer)
        index = _index
        value = _value
        direction = _direction
    End Sub

End Structure


''' <summary>
''' Used for the dykstra algorithm.
''' </summary>
<Serializable()> _
Public Structure dykstraNode
    ''' <summary>
    ''' Pairs a distance along the graph with the node it reaches, so candidates can be ordered by
    ''' distance and each still names its node.
    ''' </summary>
    Public graphDistance As Double
    Public nodeID As Integer

    Public Sub New(ByVal distance As Double, ByVal node As Integer)
        Me.graphDistance = distance
        Me.nodeID = node
    End Sub

End Structure

''' <summary>
''' All of the information in the dynamic queue list
''' </summary>
<Serializable()> _
Public Structure typeDynamicQueue
    Public timeInQueue As Double
    Public timeOld As Double
    Public cells As Integer
    Public fraction As Single
    Public index As Integer

    ''' <summary>
    ''' The arguments arrive in a different order from the fields: fraction comes before index and
    ''' cells comes last. For example, New typeDynamicQueue(2.5, 1.0, 0.5F, 7, 3) sets index 7 and
    ''' cells 3.
    ''' </summary>
    Public Sub New(ByVal _timeInQueue As Double, ByVal _timeOld As Double, ByVal _fraction As Single, _
                   ByVal _index As Integer, ByVal _cells As Integer)

        timeInQueue = _timeInQueue
        timeOld = _timeOld
        index = _index
        fraction = _fraction
        cells = _cells

    End Sub

    ''' <summary>
    ''' Reports index, fraction and both times but leaves out cells, so two entries that differ only
    ''' in cell count print the same.
    ''' </summary>
    Public Overrides Function toString() As String
        Return "Index: " + index.ToString + " Fraction: " + fraction.ToString + " timeInQueue: " + timeInQueue.ToString + " timeOld: " + timeOld.ToString
    End Function

End Structure

''' <summary>
''' Store a fan pressure curve
''' </summary>
Public Structure Point5F
    ''' <summary>
    ''' X, A, B, C and D hold the data; the named properties below read and write these same fields,
    ''' so setting Q also changes X.
    ''' </summary>
    Public X As Single
    Public A As Single
    Public B As Single
    Public C As Single
    Public D As Single

    Public Sub New(ByVal _x As Single, ByVal _a As Single, ByVal _b As Single, ByVal _c As Single, ByVal _d As Single)
        X = _x
        A = _a
        B = _b
        C = _c
        D = _d
    End Sub

    ''' <summary>
    ''' The Q (flow) for a pressure
    ''' </summary>
    Public Property Q() As Single
        Get
            ' VB names are case-insensitive, so x here is the field X; Q has no storage of its
            ' own.
            Return x
        End Get
        Set(ByVal value As Single)
            x = value
        End Set
    End Property

    ''' <summary>
    ''' The static pressure.
    ''' </summary>
    Public Property PS() As Single
        Get
            ' PS is an alias of A, PT of B, EFF of C and PW of D, each with no conversion or check
            ' on get or set.
            Return a
        End Get
        Set(ByVal value As Single)
            a = value
        End Set
    End Property

    ''' <summary>
    ''' The total pressure.
    ''' </summary>
    Public Property PT() As Single
        Get
            Return b
        End Get
        Set(ByVal value As Single)
            b = value
        End Set
    End Property

    ''' <summary>
    ''' The Fan Efficiency.
    ''' </summary>
    Public Property EFF() As Single
        Get
            Return c
        End Get
        Set(ByVal value As Single)
            c = value
        End Set
    End Property

    ''' <summary>
    ''' The Fan Power. 
    ''' </summary>
    Public Property PW() As Single
        Get
            Return D
        End Get
        Set(ByVal value As Single)
            D = value
        End Set
    End Property

End Structure

''' <summary>
''' Small structure for logging information (for write CSV, and also readCSV)
''' </summary>
Public Structure TypeVentLogRecordVal

    ''' <summary>
    ''' The sixteen fields follow the same order as the sixteen constructor parameters. RecordedBy,
    ''' Location, SensorType and GroupID are stored as Integer values rather than text.
    ''' </summary>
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

    ''' <summary>
    ''' Copies each argument straight into its field with no validation; X, Y and Z are the last
    ''' three parameters.
    ''' </summary>
    Public Sub New(ByVal RU As String, ByVal C As String, ByVal RB As Integer, ByVal L As Integer, ByVal ST As Integer, ByVal DTV As DateTime, ByVal RV As Single, ByVal GID As Integer, ByVal ReasonVal As String, ByVal ActivityVal As String, ByVal SiteStatusVal As String, ByVal RespiratoryProtectionVal As String, ByVal PersonnelPresentVal As String, ByVal Xval As Single, ByVal Yval As Single, ByVal Zval As Single)
        RecordUnits = RU
        Comments = C
        RecordedBy = RB
        Location = L
        SensorType = ST
        DateTimeVal = DTV
        RecordValue = RV
        GroupID = GID
        ReasonForReading = ReasonVal
        Activity = ActivityVal
        SiteStatus = SiteStatusVal
        RespiratoryProtection = RespiratoryProtectionVal
        PersonnelPresent = PersonnelPresentVal
        X = Xval
        Y = Yval
        Z = Zval

    End Sub

End Structure

''' <summary>
''' Surveying Structure
''' </summary>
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


    ''' <summary>
    ''' Copies the arguments into the fields in order, with R going into Resitance and RL into
    ''' ResistanceLength. Unlike TypeVentLogRecordVal, this record has no sensor type and no X, Y,
    ''' Z.
    ''' </summary>
    Public Sub New(ByVal RU As String, ByVal C As String, ByVal RB As Integer, ByVal L As Integer, ByVal DTV As DateTime, ByVal P As Single, ByVal Q As Single, ByVal LEN As Single, ByVal R As Single, ByVal RL As Single, ByVal GID As Integer, ByVal ReasonVal As String, ByVal ActivityVal As String, ByVal SiteStatusVal As String, ByVal RespiratoryProtectionVal As String, ByVal PersonnelPresentVal As String)
        RecordUnits = RU
        Comments = C
        RecordedBy = RB
        Location = L
        DateTimeVal = DTV
        PressureValue = P
        QuantityValue = Q
        LengthValue = LEN
        Resitance = R
        ResistanceLength = RL
        GroupID = GID
        ReasonForReading = ReasonVal
        Activity = ActivityVal
        SiteStatus = SiteStatusVal
        RespiratoryProtection = RespiratoryProtectionVal
        PersonnelPresent = PersonnelPresentVal
    End Sub

End Structure


''' <summary>
''' Store the combo values for the group screen
''' </summary>
Public Structure TypeVentLogGroupComboPair
    Public text As String
    Public value As Integer
    ''' <summary>
    ''' Takes the value first and the text second, the reverse of the field order.
    ''' </summary>
    Public Sub New(ByVal v As Integer, ByVal t As String)
        value = v
        text = t
    End Sub
    ''' <summary>
    ''' Returns only text, so a combo box or list that draws items with ToString shows the label
    ''' while value stays available to code.
    ''' </summary>
    Overrides Function toString() As String
        Return text
    End Function
End Structure
''' <summary>
''' Store the combo values for the Location screen
''' </summary>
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
    ''' Only value and text are required. When left out, the numbers default to 0 and AreaUnits
    ''' defaults to a single space rather than an empty string.
    ''' </summary>
    Public Sub New(ByVal v As Integer, ByVal t As String, Optional ByVal a As Single = 0, Optional ByVal aU As String = " ", Optional ByVal GID As Integer = 0, Optional ByVal Xval As Single = 0, Optional ByVal Yval As Single = 0, Optional ByVal Zval As Single = 0)
        value = v
        text = t
        Area = a
        AreaUnits = aU
        GroupID = GID
        X = Xval
        Y = Yval
        Z = Zval

    End Sub
    ''' <summary>
    ''' Shows only text in a list, the same as TypeVentLogGroupComboPair.
    ''' </summary>
    Overrides Function toString() As String
        Return text

    End Function
End Structure


''' <summary>
''' Store the link from the multi-flux to the Ventsim Network
''' </summary>
Public Structure typeMultiFluxToVentsimIndex
    ''' <summary>
    ''' Holds one index together with the segment enum value it is paired with.
    ''' </summary>
    Public VentsimIndex As Integer
    Public AirwaySegment As PublicEnums.TypeMFAirwaySegment
    Public Sub New(ByVal IndexVal As Integer, ByVal SegmentVal As PublicEnums.TypeMFAirwaySegment)
        VentsimIndex = IndexVal
        AirwaySegment = SegmentVal
    End Sub
End Structure

''' <summary>
''' Used for the mouse messages
''' </summary>
Public Structure TypeMouseStatus
    Public button As Integer  'The mouse button used to cause the event
    Public shift As Boolean 'the shift status (0 = False, not 0 = True)
    Public alt As Boolean
    Public delta As Integer
    Public leftButton As Boolean
    Public rightButton As Boolean
    Public middleButton As Boolean
    Public rightLeftButtons As Boolean 'only true if both leftbutton and rightbutton are true.
    Public trueVertical As Boolean
    Public repress As Boolean

    Public cursorPosForm As Point
    Public cursorPosScreen As Point

    ''' <summary>
    ''' Sets only the form position, button and shift. alt, delta, every button flag, trueVertical,
    ''' repress and cursorPosScreen keep their defaults of False, 0 or an empty Point until the
    ''' caller assigns them.
    ''' </summary>
    Public Sub New(ByVal position1 As Point, ByVal button1 As Integer, ByVal shift1 As Boolean)
        cursorPosForm = position1
        button = button1
        shift = shift1
    End Sub
End Structure

''' <summary>
''' Used for mouse moves and also measuring and other forms
''' </summary>
Public Class mouseMove
    ''' <summary>
    ''' This is a class rather than a structure, so all code holding one instance sees each change
    ''' made through it, unlike the value types above, which are copied on assignment.
    ''' </summary>
    Public mNew As TypeMouseStatus
    Public mOld As TypeMouseStatus
    Public ButtonStatus As Boolean
    Public MStart As Point
    Public inProgress As Boolean


    Public start As Boolean
    Public startIndex As Integer
    Public previousIndex As Integer
    Public previousIcon As Single

    Public endIndex As Integer
    Public lockindex As Integer
    Public referenceMoving As Boolean

    Public lockIcon As Integer
    Public lockTextBox As Point
    Public iconFlagMoved As Boolean
    Public lockExit As Boolean
    Public insertFlagFrom As Boolean
    Public insertFromIndex As Integer
    Public insertFlagTo As Boolean
    Public insertToIndex As Integer

    Public makeVertical As Boolean
    Public makeLocked As Boolean
    Public roomMoving As Boolean
    Public doorMoving As Boolean

    Private userActionsVal As userActionsTypes
    Public measureType As measureMethod
    Public measuringMethod As measuringType

    ''' <summary>
    ''' Stays Nothing until code assigns an array, so readers must check it before indexing.
    ''' </summary>
    Public previousHighlights() As Integer

    Public textureRotationPoint As PointF
    Public textureRotationStart As Double
    Public textureRotationPrevious As Double
    Public textureScale As Double
    Public textureScaleDivider As Double

    ''' <summary>
    ''' A plain wrapper over userActionsVal, with no checks or side effects on set.
    ''' </summary>
    Public Property userAction() As userActionsTypes
        Get
            Return Me.userActionsVal
        End Get
        Set(ByVal value As userActionsTypes)
            Me.userActionsVal = value
        End Set
    End Property
End Class

''' <summary>
''' Removes the need to use vector3 from the sharpdx directx
''' </summary>
<Serializable()> _
Public Structure lineSegment2d
    Public P0 As PointF
    Public P1 As PointF

    Public Sub New(ByVal p0 As PointF, ByVal p1 As PointF)

        Me.P0 = p0
        Me.P1 = p1

    End Sub

    ''' <summary>
    ''' Drops the Z of each vector; for example, (1,2,3) and (4,5,6) give the segment from (1,2) to
    ''' (4,5).
    ''' </summary>
    Public Sub New(ByVal p0 As SharpDX.Vector3, ByVal p1 As SharpDX.Vector3)

        Me.P0 = New PointF(p0.X, p0.Y)
        Me.P1 = New PointF(p1.X, p1.Y)

    End Sub
End Structure

''' <summary>
''' Removes the need to use vector2 from the sharpdx directx
''' </summary>
Public Structure vectordbl2
    ''' <summary>
    ''' A double-precision pair with no operations of its own; callers do any arithmetic.
    ''' </summary>
    Public x As Double
    Public y As Double

    Public Sub New(ByVal x As Double, ByVal y As Double)
        Me.x = x
        Me.y = y
    End Sub

End Structure
''' <summary>
''' small class for simple geometries
''' </summary>
Public Structure single2d
    ''' <summary>
    ''' The single-precision counterpart of vectordbl2.
    ''' </summary>
    Public x As Single
    Public y As Single

    Public Sub New(ByVal s1 As Single, ByVal s2 As Single)
        x = s1
        y = s2

    End Sub

End Structure
