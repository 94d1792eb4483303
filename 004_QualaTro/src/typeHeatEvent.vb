' Describes one timed event: a name with start and end times, and start and end values for WB and
' DB temperatures, fire, battery, fixed flow, dust, smoke and pressure. It also holds fan
' commands, door, orifice and regulator settings, up to three fuel and battery sources, logging
' options and gas injection. GetEventVariablePoint takes a time with a start and end value, and
' GetBurnPoints builds a point series for either fuel or battery. ToFileString and FromFileString,
' plus FromClipBoardFormat, move an event to and from strings.
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing
Imports QualaTro.AirExplosion
Imports System
Imports System.Windows.Forms

''' <summary>
''' Because this is a Structure, assigning or passing an event copies all its fields, so changing a
''' copy does not change the stored event.
''' </summary>
<StructLayout(LayoutKind.Sequential)> Public Structure typeHeatEvent
    Public index As Integer
    Public unique As Integer
    Public eventName As String
    Public startTime As Integer
    Public endTime As Integer
    Public presetHeat As Integer
    Public tempWBStart As Double
    Public tempWBEnd As Double
    Public tempDBStart As Double
    Public tempDBEnd As Double
    ''' <summary>
    ''' Private backing field for LimitTemperatures.
    ''' </summary>
    Private _LimitTemperatures As TypeFixLimitTemperatures
    Public Property LimitTemperatures As TypeFixLimitTemperatures
        Get
        End Get
        Set(value As TypeFixLimitTemperatures)
        End Set
    End Property
    Public fireStart As Double
    Public fireEnd As Double
    Public batteryStart As Double
    Public batteryEnd As Double
    Public fanSpeed As Single
    Public fanOff As Boolean 'Start the fan speed at zero, whatever it was before. (Fan speed jump).
    Public fanOn As Boolean 'Start the fan speed at the default speed.
    Public fanRev As Boolean 'Reverse the fan direction.
    Public fanState As Integer 'Start the fan speed at the reverse of the current (Trigger value).
    Public fixState As Integer
    Public resistanceType As Integer
    Public useMassFlow As Boolean
    Public fixFlowStart As Single
    Public fixFlowEnd As Single
    Public fixDustStart As Single
    Public fixDustEnd As Single
    Public fixSmokeStart As Single
    Public fixSmokeEnd As Single
    Public fixPresStart As Single
    Public fixPresEnd As Single
    Public explosive As Single
    Public doorOpenChange As Boolean
    Public doorOpening As Single
    Public OrificeArea As Single
    Public RegulatorOpening As Single
    Public AutoRegulatorTargetFlow As Single
    Public Property powerTimeExp As Single
        Get
        End Get
        Set(value As Single)
        End Set
    End Property
    Public fuelType1 As Integer
    Public fuelType2 As Integer
    Public fuelType3 As Integer
    ''' <summary>
    ''' Battery types are identified by Guid, unlike the integer fuel types above.
    ''' </summary>
    Public batteryTypeGuid1 As Guid
    Public batteryTypeGuid2 As Guid
    Public batteryTypeGuid3 As Guid
    Public chosenUnitOnFireWizard1 As Integer
    Public chosenUnitOnFireWizard2 As Integer
    Public chosenUnitOnFireWizard3 As Integer
    ''' <summary>
    ''' The suffix numbers 1 to 3 line up with fuelType1-3 and batteryTypeGuid1-3.
    ''' </summary>
    Public fuelPortion1 As Single
    Public fuelPortion2 As Single
    Public fuelPortion3 As Single
    Public batteryPortion1 As Single
    Public batteryPortion2 As Single
    Public batteryPortion3 As Single
    Public oxygenConstrained As Boolean
    Public logData As Boolean
    Public logTime As Integer
    Public gasType As Integer
    Public gasLinear As Boolean
    Public gasLinStart As Single
    Public gasLinEnd As Single
    Public gasInjection As Boolean
    Public gasInjectStart As Single
    Public gasInjectEnd As Single
    ''' <summary>
    ''' Takes Double endpoints but returns Single, so the result carries only single precision.
    ''' </summary>
    Public Function GetEventVariablePoint(time As Integer, vStart As Double, vEnd As Double) As Single
    End Function
    ''' <summary>
    ''' The isBattery flag chooses whether the points describe battery or fuel burning.
    ''' </summary>
    Public Function GetBurnPoints(numberOfPoints As Integer, isBattery As Boolean) As PointF()
    End Function
    Public Function ToFileStringA() As String
    End Function
    Public Overrides Function ToString() As String
    End Function
    ''' <summary>
    ''' Index and unique come in as parameters rather than from the fields of the same names, so the
    ''' caller decides which values are written.
    ''' </summary>
    Public Function ToFileString(index As Integer, unique As Integer) As String
    End Function
    ''' <summary>
    ''' Reads an event back from an array of strings.
    ''' </summary>
    Public Sub FromFileString(ByVal returnvalue As String())
    End Sub
    Public Sub FromClipBoardFormat(returnvalue As String())
    End Sub

    ''' <summary>
    ''' Visual Basic requires = and &lt;&gt; to be declared as a pair.
    ''' </summary>
    Public Shared Operator =(ByVal c As typeHeatEvent, ByVal d As typeHeatEvent) As Boolean
        ' On a Structure, Equals compares field by field, and because this one holds a String
        ' field the runtime does that comparison through reflection.
        Return c.Equals(d)
    End Operator

    Public Shared Operator <>(ByVal c As typeHeatEvent, ByVal d As typeHeatEvent) As Boolean
        Return Not c.Equals(d)
    End Operator
End Structure
