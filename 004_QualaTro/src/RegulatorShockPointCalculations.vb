''' <summary>
''' Regulator kinds as a VSM network file numbers them; v_RegulatorAirway.ToStringSave writes the
''' extra "fk" entry for the Height kind.
''' </summary>
Public Enum eVSMFileSave_RegulatorAirways
    Resistance = 1
    Orifice = 2
    Height = 3
End Enum

''' <summary>
''' The shock losses of a regulator set as an orifice.
''' </summary>
Public Module RegulatorShockPointCalculations

    ''' <summary>
    ''' True for a regulator whose opening is worked out as an equivalent orifice.
    ''' </summary>
    Public Function isOrificeEquivalentRegulator(type As Integer) As Boolean
        Return type = AutoRegulatorType.orificeBased
    End Function

    ''' <summary>
    ''' Shock factor against opening (orifice to airway area, 0.05 to 1) for a thin sharp-edged
    ''' orifice: X = (1 + 0.707·√(1 − r) − r)² / r², which is 0 fully open and 4 half open.
    ''' </summary>
    Public Function CalculateShockCurveFromVentsimOrificeEquation() As List(Of RegulatorPointType)
        Dim curve As New List(Of RegulatorPointType)
        For i = 1 To 20
            Dim r As Double = i / 20
            curve.Add(New RegulatorPointType With {.opening = r, .shockFactor = (1 + 0.707 * Math.Sqrt(1 - r) - r) ^ 2 / r ^ 2})
        Next
        Return curve
    End Function

End Module
