' Holds one fan's settings for an airway: type and count, pressure curves, configuration, on/off
' and closing state, evase data, speed and direction. ParallelFans turns type, numbers and the off
' switch into a fan count. ToStringFile writes either a header row or a value row with matching
' columns. The = operator compares two fans field by field through reflection.
Option Explicit On
Imports QualaTro

''' <summary>
''' holds information for a fan
''' </summary>
<Serializable()> Public Structure v_fanAirway
    ''' <summary>
    ''' If in parallel, how many fans?
    ''' </summary>
    Public type As Integer
    Public numbers As Integer

    Public staticPart As Single

    Public curve As fanPressureCurve
    Public simCurve As fanPressureCurve

    Public config As fanConfig

    Public turnedOff As Boolean
    Public selfClosing As Boolean
    Public evase As Boolean
    Public evaseArea As Single

    Public rpm As Single

    ''' <summary>
    ''' The index into the Simvar array.
    ''' </summary>
    Public simIndex As Integer

    ''' <summary>
    ''' If the fan should run in reverse.
    ''' </summary>
    Public runInReverse As Boolean

    Public ReadOnly Property GetRpm As Single
        Get

        End Get
    End Property

    Public ReadOnly Property turnedOn As Boolean
        Get
            Return Not turnedOff
        End Get
    End Property

    ''' <summary>
    ''' Get the number of Parallel Fans
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Function ParallelFans() As Integer
        ' Type 2 returns numbers as stored, for example 3. Type 1 counts one fan only while it is
        ' on, so a turned-off fan gives 0. Any other type gives 1 even when turnedOff is True.
        Select Case type
            Case 2
                Return numbers
            Case 1
                If turnedOn Then
                    Return 1
                Else
                    Return 0
                End If
            Case Else
                Return 1
        End Select
    End Function

    ''' <summary>
    ''' Are the fans turned on and active in this configuration.
    ''' </summary>
    Public Function active() As Boolean
        Return Not turnedOff
    End Function

    ''' <summary>
    ''' used for the CSV file.
    ''' </summary>
    Public Function ToStringFile(ByVal header As Boolean, ByVal compareOnly As Boolean) As String
        Dim myreturn As String
        ' The header row and the value row list the same eleven columns in the same order, so a
        ' column added to one branch must also be added to the other.
        If header Then
            myreturn = "Type" + v_file.delimiter
            myreturn += "numbers" + v_file.delimiter
            myreturn += "Static" + v_file.delimiter
            myreturn += "Curve" + v_file.delimiter
            myreturn += "Config" + v_file.delimiter
            myreturn += "Off" + v_file.delimiter
            myreturn += "Auto Close" + v_file.delimiter
            myreturn += "Evase" + v_file.delimiter
            myreturn += "Evase Area" + v_file.delimiter
            myreturn += "RPM" + v_file.delimiter
            myreturn += "Run In Reverse"
        Else
            myreturn = type.ToString + v_file.delimiter
            myreturn += numbers.ToString + v_file.delimiter
            myreturn += staticPart.ToString + v_file.delimiter
            ' Braces set the curve's own text apart within the row, and compareOnly is passed on
            ' to the curve only.
            myreturn += "{" + curve.ToStringFile(compareOnly) + "}" + v_file.delimiter
            myreturn += config.ToString + v_file.delimiter
            ' CInt of a VB Boolean gives -1 for True and 0 for False, so a fan that is off writes
            ' -1.
            myreturn += CInt(turnedOff).ToString + v_file.delimiter
            myreturn += CInt(selfClosing).ToString + v_file.delimiter
            myreturn += CInt(evase).ToString + v_file.delimiter
            myreturn += evaseArea.ToString + v_file.delimiter
            myreturn += rpm.ToString + v_file.delimiter
            myreturn += CInt(runInReverse).ToString
        End If
        Return myreturn

    End Function

    Public Shared Operator <>(ByVal c As v_fanAirway, ByVal d As v_fanAirway) As Boolean
        Return Not (c = d)
    End Operator

    Public Shared Operator =(ByVal c As v_fanAirway, ByVal d As v_fanAirway) As Boolean
        ' GetFields with no arguments returns only the public fields, so every public field takes
        ' part, including any added later, while private fields would be skipped.
        Dim fields = c.GetType().GetFields()

        For Each field In fields
            Dim value1 = field.GetValue(c)
            Dim value2 = field.GetValue(d)
            ' Strings go through CompareStrings and count as equal only when it returns 0. Other
            ' fields use late-bound <>, and the first difference found returns False.
            If TypeOf value1 Is String Then
                If CompareStrings(value1, value2, False) <> 0 Then
                    Return False
                End If
            Else
                If value1 <> value2 Then
                    Return False
                End If
            End If

        Next
        Return True

    End Operator

End Structure
