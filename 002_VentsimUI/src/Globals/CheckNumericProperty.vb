''' <summary>
''' The kinds of value that a settings page checks before storing.
''' </summary>
Public Enum VariableType
    WetBulbF
    DryBulbF
    BarometricAtmosphericPressure
End Enum

Public Module PropertyChecks

    ''' <summary>
    ''' True when value is a number, and for a pressure also above minimum. A refused entry is
    ''' reported through cmnDB.
    ''' </summary>
    Public Function CheckNumericProperty(value As String, minimum As Double, variable As VariableType) As Boolean
        Dim number As Double
        If Not Double.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, number) Then
            cmnDB.message("Invalid Entry : Entry Expects A Number", eMsgLevel.l1_Information, eMsgType.ModelTemp, True)
            Return False
        End If
        If variable = VariableType.BarometricAtmosphericPressure AndAlso number <= minimum Then
            cmnDB.message("Invalid Entry : Entry Expects Value > " & minimum, eMsgLevel.l1_Information, eMsgType.ModelAlt, True)
            Return False
        End If
        Return True
    End Function

End Module
