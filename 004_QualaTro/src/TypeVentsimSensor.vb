' Represents one sensor as a serializable object: identity and type codes, raw, true and text
' readings with unit details, an X, Y, Z position alongside a previous position in oldX, oldY and
' oldZ, alarm set points and flags, timing, and status flags. Each value sits in a private backing
' field behind a public property, so the accessors alone decide what callers read back. Several
' Boolean properties and the Mobile function return True on every call, and ToString returns
' Nothing.
Imports System.ComponentModel
Imports System.Drawing
Imports SharpDX

''' <summary>
''' Binary serialization writes every field, including private backing fields and the public Label;
''' if Label holds an object whose type is not serializable, serializing the sensor fails.
''' </summary>
<Serializable()>
Public Class TypeVentsimSensor
#Region "Variables"

#Region "   Parameters"

    'Variables for storing data

    Private _active As Boolean
    ''' <summary>
    ''' Pass-through to _active, so a set value reads back unchanged and a new instance reads False.
    ''' </summary>
    Public Property Active() As Boolean
        Get
            Return _active
        End Get
        Set(ByVal value As Boolean)
            _active = value
        End Set
    End Property

    Private _sensorType As Integer
    Public Property SensorType() As Integer
        Get

        End Get
        Set(ByVal value As Integer)

        End Set
    End Property

    Private _name As String
    Public ReadOnly Property DescriptiveID() As String
        Get

        End Get
    End Property

    ''' <summary>
    ''' Stores and returns _name exactly as given, with no trimming or null check, so a new sensor
    ''' reads Nothing here.
    ''' </summary>
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property

    Private _sensorNumber As Integer
    Public Property SensorNumber() As Integer 'sequentially increasing number in order starting at 0
        Get

        End Get
        Set(ByVal value As Integer)

        End Set
    End Property

    Private _description As String
    Public Property Description() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Private _equipmentType As Integer
    Public Property EquipmentType() As Integer 'type of ventilation control (this can be used for flagging certain equiptment for colorchanging)
        Get

        End Get
        Set(ByVal value As Integer)

        End Set
    End Property

    Private _dataRaw As Single
    Public Property DataRaw() As Single 'raw sensor data (usually in V)
        Get

        End Get
        Set(ByVal value As Single)

        End Set
    End Property

    Private _dataTrue As Single
    ''' <summary>
    ''' Single keeps about seven significant digits, so a value of 1234.5678 reads back as roughly
    ''' 1234.568.
    ''' </summary>
    Public Property DataTrue() As Single 'true data in sensor units or V if unit type is undefined
        Get
            Return _dataTrue
        End Get
        Set(ByVal value As Single)
            _dataTrue = value
        End Set
    End Property

    Private _dataString As String
    Public Property DataString() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Private _unitType As Integer
    Public Property UnitType() As Integer
        Get

        End Get
        Set(ByVal value As Integer)

        End Set
    End Property

    Private _unitText As String
    Public Property UnitText() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property


    Private _x As Double
    Public Property X() As Double
        Get

        End Get
        Set(ByVal value As Double)

        End Set
    End Property

    Private _y As Double
    Public Property Y() As Double
        Get

        End Get
        Set(ByVal value As Double)

        End Set
    End Property

    Private _z As Double
    Public Property Z() As Double
        Get

        End Get
        Set(ByVal value As Double)

        End Set
    End Property

    ''' <summary>
    ''' These are plain public fields with no accessor logic, and each starts at 0 on a new
    ''' instance.
    ''' </summary>
    Public oldX As Double
    Public oldY As Double
    Public oldZ As Double

    ''' <summary>
    ''' The label shown with the sensor; SortSensorsByName orders by its text.
    ''' </summary>
    Public Label As Label

    Private _mapped As Boolean
    ''' <summary>
    ''' Returns True for every sensor; it reads no field, so VLocation has no bearing on its result.
    ''' </summary>
    Function Mobile() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reads as True on every call, independent of _mapped.
    ''' </summary>
    Public Property Mapped() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Private _vLocation As Integer
    Public Property VLocation() As Integer 'define whether the sensor is fixed, or mobile like visby pro
        Get

        End Get
        Set(ByVal value As Integer)

        End Set
    End Property

    Private _time As DateTime
    Public Property Time() As DateTime 'time stamp of data
        Get

        End Get
        Set(ByVal value As DateTime)

        End Set
    End Property

    Private _simulate As Boolean
    ''' <summary>
    ''' Reads as True on every call, so any check of this flag treats every sensor as simulated.
    ''' </summary>
    Public Property Simulate() As Boolean 'is this sensor simulated currently
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Private _alarmLow As Single
    Public Property AlarmLow() As Single 'alarm low set point
        Get

        End Get
        Set(ByVal value As Single)

        End Set
    End Property

    Private _alarmHigh As Single
    Public Property AlarmHigh() As Single 'alarm high set point
        Get

        End Get
        Set(ByVal value As Single)

        End Set
    End Property

    Private _alarmHighActive As Boolean
    ''' <summary>
    ''' Reads as True on every call, so a check of this flag sees the high alarm as active whatever
    ''' AlarmHigh holds.
    ''' </summary>
    Public Property AlarmHighActive() As Boolean 'indicates high alarm active
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Private _alarmLowActive As Boolean
    ''' <summary>
    ''' Reads as True on every call, whatever AlarmLow holds.
    ''' </summary>
    Public Property AlarmLowActive() As Boolean 'indicates low alarm active
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Private _defaultValue As Single
    Public Property DefaultValue() As Single 'value used for intitializing data (this is constant)
        Get

        End Get
        Set(ByVal value As Single)

        End Set
    End Property

    Private _metric As Boolean
    ''' <summary>
    ''' Reads as True on every call; the Integer MetricImperial below is a separate field and does
    ''' not feed this value.
    ''' </summary>
    Public Property Metric() As Boolean 'unit system (metric or imperial)
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Private _sortOrder As Single
    Public Property SortOrder() As Single 'sensor ranking
        Get

        End Get
        Set(ByVal value As Single)

        End Set
    End Property

    Private _found As Boolean
    ''' <summary>
    ''' Reads as True on every call, so every sensor reports as found.
    ''' </summary>
    Public Property Found() As Boolean 'status describing when data is out of bounds
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Private _comment As String
    ''' <summary>
    ''' Pass-through to _comment; the text is stored as given, and a new sensor reads Nothing.
    ''' </summary>
    Public Property Comment() As String 'comments concerning the sensor
        Get
            Return _comment
        End Get
        Set(ByVal value As String)
            _comment = value
        End Set
    End Property

    Private _metricImperial As Integer
    Public Property MetricImperial() As Integer
        Get

        End Get
        Set(ByVal value As Integer)

        End Set
    End Property

    Private _timeSeconds As Double
    ''' <summary>
    ''' Pass-through to _timeSeconds; it is stored apart from the DateTime in Time, and nothing in
    ''' this class converts one into the other.
    ''' </summary>
    Public Property timeSeconds() As Double
        Get
            Return _timeSeconds
        End Get
        Set(ByVal value As Double)
            _timeSeconds = value
        End Set
    End Property

    Private _live As Boolean
    ''' <summary>
    ''' Reads as True on every call, so every sensor reports as live.
    ''' </summary>
    Public Property Live() As Boolean 'sensor being updated online
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

#End Region

#End Region

#Region "Functions"
    Sub Clear()

    End Sub

    Function Clone() As TypeVentsimSensor

    End Function

    ''' <summary>
    ''' Returns Nothing for every sensor, so concatenating the result adds no text, while calling a
    ''' method on it throws NullReferenceException.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Nothing
    End Function

#End Region

End Class
