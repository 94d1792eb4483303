' Carries the gas, smoke and diesel settings and results for one record: source concentrations,
' inflow and outflow concentrations, dispersion settings, a start and end time and diesel ppm
' readings. Two read-only properties derive a total source and an average concentration from these
' fields. The string methods format them for inspection.
Imports System.Runtime.InteropServices

Public Structure v_smoke
    Public sourceConcentration As Single    ' % per second
    Public dynamicConcentration As Single   ' % per second
    Public activate As Boolean           ' 0 or 1 to turn on and off
    Public simConcentrationIn As Double      ' % as read by PEX files
    Public simConcentrationOut As Double
    Public weighting As Single
    Public explosiveSource As Double        ' Total amount of explosive gas in m3
    Public dispersionRate As Single         ' Percent per second
    Public dispersionType As Integer
    Public dispersionTime As Single         ' Number of seconds after which it disperses
    Public timeStart As Double
    Public timeEnd As Double
    Public arrayfrom As Single
    Public arrayto As Single
    Public gasType As Integer               ' 0 for methane, 1 for other gases
    Public gassource As Integer             '0  for user, 1 for fans 2 for gas and dust from anywhere but not fans
    Public dieselPPMIn As Single
    Public dieselPPMOut As Single

    ''' <summary>
    ''' Static plus dynamic source concentration: 0.5 and 0.2 give 0.7.
    ''' </summary>
    Public ReadOnly Property getSourceConcentration() As Single
        Get
            Return Me.sourceConcentration + Me.dynamicConcentration
        End Get
    End Property

    ''' <summary>
    ''' Mean of the inflow and outflow concentrations: 1.0 in and 0.6 out give 0.8.
    ''' </summary>
    Public ReadOnly Property simConcentrationAverage() As Double
        Get
            Return (Me.simConcentrationIn + Me.simConcentrationOut) / 2
        End Get
    End Property

    Public Function structureSize() As Integer
        Return Marshal.SizeOf(Me)
    End Function

    Public Overrides Function ToString() As String
        Dim returnString As String = ""

        returnString &= "sCon " & sourceConcentration.ToString & " | "
        returnString &= "dCon " & dynamicConcentration.ToString & " | "
        returnString &= "activate " & If(activate, "1", "0") & " | "
        returnString &= "sConIn " & simConcentrationIn.ToString & " | "
        returnString &= "sConOut " & simConcentrationOut.ToString & " | "
        returnString &= "weight " & weighting.ToString & " | "
        returnString &= "expSource " & explosiveSource.ToString & " | "
        returnString &= "disRate " & dispersionRate.ToString & " | "
        ' Codes become words through a two-way test: dispersionType 1 reads "fixed time" and any
        ' other value reads "decay rate". gasType and gassource work the same way, so gassource 2
        ' prints as "user/airway".
        returnString &= "disType " & If(dispersionType = 1, "fixed time", "decay rate") & vbTab & " | "
        returnString &= "disTime " & dispersionTime.ToString & " | "
        returnString &= "tStart " & timeStart.ToString & " | "
        returnString &= "tEnd " & timeEnd.ToString & " | "
        returnString &= "arrayFrom " & arrayfrom.ToString & " | "
        returnString &= "arrayTo " & arrayto.ToString & " | "
        returnString &= "gasType " & If(gasType = 1, "othergasses", "methane") & vbTab & " | "
        returnString &= "gasSource " & If(gassource = 1, "fan", "user/airway") & " | "
        returnString &= "dieselIn " & dieselPPMIn.ToString & " | "
        returnString &= "dieselOut " & dieselPPMOut.ToString & " | "

        Return returnString
    End Function

    ''' <summary>
    ''' Returns only the two diesel readings, with a tab after each label.
    ''' </summary>
    Public Function ToStringA() As String
        Dim returnString As String = ""
        returnString &= "dieselIn " & vbTab & dieselPPMIn.ToString
        returnString &= "dieselOut " & vbTab & dieselPPMOut.ToString
        Return returnString
    End Function

End Structure
