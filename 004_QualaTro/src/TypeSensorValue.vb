Public Class TypeSensorValue
    ''' <summary>
    ''' Name of sensor
    ''' </summary>
    Public Property name As String
    ''' <summary>
    ''' Description of sensor
    ''' </summary>
    Public Property nameDescription As String
    ''' <summary>
    ''' type of units measuring it (e.g. kilopascal)
    ''' </summary>
    Public Property unitType As uT
    ''' <summary>
    ''' how far the decimal point is shifted to achieve desired units compared to the most precise form
    ''' </summary>
    Public Property unitShift As Integer
    ''' <summary>
    ''' description of units (imperial, metric)
    ''' </summary>
    Public Property unitDescription As String
    ''' <summary>
    ''' kg/m3 for this sensor
    ''' </summary>
    Public Property density As Single
    ''' <summary>
    ''' specific gas constant this sensor suports.
    ''' </summary>
    Public Property SpecificGasConstant As Double
    ''' <summary>
    ''' Need this default value for a transient error situation
    ''' </summary>
    Public Property defaultV As Single
    ''' <summary>
    ''' indicates when a sensor upper limit is triggered
    ''' </summary>
    Public Property alarmHi As Single
    ''' <summary>
    ''' indicates when a sensor lower limit is triggered
    ''' </summary>
    Public Property alarmLo As Single
    ''' <summary>
    ''' We need to define here the format for outputing this sensor.
    ''' </summary>
    Public Property format As String
    ''' <summary>
    ''' If a sensor value has a short name this can be it.
    ''' </summary>
    Public Property mappedName As String

    ''' <summary>
    ''' A non-empty mappedName always wins over name, and ToString goes through here too.
    ''' </summary>
    Public Function GetName() As String
        If Not String.IsNullOrEmpty(mappedName) Then
            Return mappedName
        Else
            Return name
        End If
    End Function

    ''' <summary>
    ''' mappedName and nameDescription are not set here, so GetName returns nameOfSensor until
    ''' mappedName is assigned. specificGasConstant arrives as a Single and is widened into the
    ''' Double property.
    ''' </summary>
    Sub New(nameOfSensor As String, stringFormat As String, unitTypeValue As uT, unitShiftAmount As Integer, description As String, Optional defaultValue As Single = 0, Optional stdDensity As Single = 0, Optional alarmHigh As Single = 0, Optional alarmLow As Single = 0, Optional specificGasConstant As Single = 0)
        name = nameOfSensor
        unitType = unitTypeValue
        format = stringFormat
        unitShift = unitShiftAmount
        unitDescription = description
        defaultV = defaultValue
        density = stdDensity
        alarmHi = alarmHigh
        alarmLo = alarmLow
        Me.SpecificGasConstant = specificGasConstant
    End Sub
    ''' <summary>
    ''' Leaves every property at its default, so GetName and ToString return Nothing until name or
    ''' mappedName is set.
    ''' </summary>
    Sub New()

    End Sub

    Public Overrides Function ToString() As String
        Return GetName()
    End Function

    ''' <summary>
    ''' used to provide an extra precision format if required.
    ''' </summary>
    ''' <param name="extraPrecision"></param>
    ''' <returns></returns>
    Public ReadOnly Property preciseFormat(extraPrecision As Integer) As String
        Get
            ' InStr is 1-based, so placement is the length of the text up to and including the
            ' first dot. extraPrecision zeros are inserted right after that dot and the rest of the
            ' format is kept: "0.00" with extraPrecision 1 gives "0." & "0" & "00" = "0.000".
            If InStr(format, ".") > 0 Then
                Dim placement As Integer
                placement = InStr(format, ".")
                Return format.Substring(0, placement) & New String("0"c, extraPrecision) & format.Substring(placement)
            Else
                ' A format without a dot throws here. A Nothing format also throws, because InStr
                ' returns 0 for it.
                Throw New ArgumentOutOfRangeException("Error: Precise format is not enabled for this sensor.")
            End If
        End Get
    End Property
End Class
