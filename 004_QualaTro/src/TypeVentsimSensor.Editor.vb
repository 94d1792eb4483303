Imports System.Globalization

''' <summary>
''' What the sensor editor (frmSensorEdit) shows and changes: the sensor's number and name, its
''' alarm limits (Nothing when the alarm is off), whether it is simulated in future runs, and the
''' reading it starts a simulation with.
''' </summary>
Partial Public Class TypeVentsimSensor
    Public Property ID As Integer
    Public Property SensorName As String
    Public Property Alarm_High As Single?
    Public Property Alarm_Low As Single?
    Public Property SimulateInFuture As Boolean
    Public Property Default_Reading As New SensorReading
End Class

''' <summary>
''' The unit system a reading is given in.
''' </summary>
Public Enum UnitsOfMeasurement
    Metric
    Imperial
End Enum

''' <summary>
''' A reading's unit system and the unit's symbol in each system.
''' </summary>
Public Class SensorUnits
    Public Property UnitsOfMeasurement As UnitsOfMeasurement
    Public Property MetricSymbol As String = ""
    Public Property ImperialSymbol As String = ""

    Public Function Symbol(ByVal system As UnitsOfMeasurement) As String
        Return If(system = UnitsOfMeasurement.Metric, MetricSymbol, ImperialSymbol)
    End Function
End Class

''' <summary>
''' A sensor reading: its value and units.
''' </summary>
Public Class SensorReading
    Public Property Value As Double
    Public ReadOnly Property Units As New SensorUnits

    Public Property UnitsOfMeasurement As UnitsOfMeasurement
        Get
            Return Units.UnitsOfMeasurement
        End Get
        Set(ByVal value As UnitsOfMeasurement)
            Units.UnitsOfMeasurement = value
        End Set
    End Property

    ''' <summary>
    ''' The value as text in the current culture; text that is not a number leaves the value as
    ''' it was.
    ''' </summary>
    Public Property ValueAsString As String
        Get
            Return Value.ToString(CultureInfo.CurrentCulture)
        End Get
        Set(ByVal text As String)
            Dim parsed As Double
            If Double.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, parsed) Then Value = parsed
        End Set
    End Property

    ''' <summary>
    ''' The unit's symbol in the reading's unit system.
    ''' </summary>
    Public Function UnitSystemToString() As String
        Return Units.Symbol(UnitsOfMeasurement)
    End Function
End Class
