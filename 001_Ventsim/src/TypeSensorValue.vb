' Describes one kind of sensor reading: its name and description, unit type and shift, density,
' default value, high and low alarm limits, display format and mapped name. It is a Serializable
' value type, so each copy carries its own settings.
Imports QualaTro
<Serializable()>
Public Structure TypeSensorValue

    Public name As String 'name
    Public nameDescription As String 'sensor description
    Public unitType As uT
    Public unitShift As Integer
    Public unitDescription As String
    Public density As Single
    Public defaultV As Single
    Public alarmHi As Single
    Public alarmLo As Single
    Public format As String
    Public mappedName As String


    ''' <summary>
    ''' As the Default property it can be read by indexing the value itself, such as s(2). It
    ''' returns Nothing for every extraPrecision.
    ''' </summary>
    Default Public ReadOnly Property preciseFormat(ByVal extraPrecision As Integer) As String
        Get
            Return Nothing
        End Get
    End Property


    Public Function GetName() As String
        Return Nothing
    End Function


    ''' <summary>
    ''' When omitted, defaultValue, stdDensity, alarmHigh and alarmLow each fall back to 0.
    ''' </summary>
    Public Sub New(ByVal nameOfSensor As String, ByVal stringFormat As String, ByVal unitTypeValue As uT, ByVal unitShiftAmount As Integer, ByVal description As String, Optional ByVal defaultValue As Single = 0, Optional ByVal stdDensity As Single = 0, Optional ByVal alarmHigh As Single = 0, Optional ByVal alarmLow As Single = 0)

    End Sub

    Public Overrides Function ToString() As String
        Return Nothing
    End Function

End Structure
