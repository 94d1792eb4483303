''' <summary>
''' The rest of TypeAirPyschro: the state built from Maths.PsycroGetTemps, and the members that
''' read the state's own temperatures.
''' </summary>
Partial Public Structure TypeAirPyschro

    ''' <summary>
    ''' The state PsycroGetTemps returns. It is built from the temperatures and pressure as the
    ''' three-argument constructor builds it, so every property agrees with them; the latent part
    ''' is kept and the liquid water carried is added to the moisture. The solver's own figures
    ''' (vapour enthalpy, relative humidity, mass fractions) are recomputed there, not stored.
    ''' </summary>
    Public Sub New(airDB As Double, airWB As Double, enthalpy As Double, latent As Double, relativeHumidity As Double,
                   liquidWater As Double, density As Double, specificHumidity As Double, airP As Double, vapour As Double)
        Me.New(airWB, airDB, airP)
        _L = latent
        _X += liquidWater
    End Sub

    ''' <summary>Moisture content of air at this dry bulb with relative humidity rhPercent.</summary>
    Private Function MoistureFromRH(rhPercent As Double, airP As Double) As Double
        Return MoistureFromVapourPressure(rhPercent / 100 * SaturationPressure(_Tdb), airP)
    End Function

    Private Function RelativeHumidity_get() As Double
        Return CalcRH(_Twb, _Tdb, _P)
    End Function

    ''' <summary>Specific humidity, kg water per kg moist air.</summary>
    Private Function SpecificHumidity_get() As Double
        Return _X / (1 + _X)
    End Function

End Structure
