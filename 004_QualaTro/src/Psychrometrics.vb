''' <summary>
''' Psychrometric state of moist air from its wet bulb and dry bulb, as TypeAirPyschro reads it.
''' Temperatures are in °C unless a name says kelvin, pressures in Pa, enthalpies in J/kg of dry
''' air (the _kJ forms in kJ/kg). Saturation over water (over ice below 0 °C) by the
''' Hyland-Wexler formulas; humidity from the psychrometer equation.
''' </summary>
Public Module Psychrometrics

    ''' <summary> Molar mass ratio of water vapour to dry air. </summary>
    Private Const EpsWater As Double = 0.621945
    ''' <summary> Gas constants of dry air and water vapour, J/(kg K). </summary>
    Private Const R_dryAir As Double = 287.055
    Private Const R_vapour As Double = 461.52
    ''' <summary> Specific heats of dry air and water vapour, J/(kg K); latent heat at 0 °C, J/kg. </summary>
    Private Const cp_dryAir As Double = 1006.0
    Private Const cp_vapour As Double = 1860.0
    Private Const latentHeat0 As Double = 2501000.0
    ''' <summary> Molar masses of dry air and water, kg/mol. </summary>
    Private Const molDryAir As Double = 0.0289647
    Private Const molWater As Double = 0.01801528

    ''' <summary> Universal gas constant, J/(kmol K). </summary>
    Public Const R_gasGeneral As Double = 8314.462618
    ''' <summary> Standard air density, kg/m3. </summary>
    Public Const kD As Double = 1.2
    ''' <summary> The divisor (1131) that scales the saturation slope to the ka and kw factors. </summary>
    Public Const eleven31 As Double = 1131.0

    ''' <summary>
    ''' Saturation vapour pressure (Pa) at a temperature in kelvin: over water from 273.15 K up,
    ''' over ice below. About 2339 Pa at 293.15 K.
    ''' </summary>
    Public Function pws(ByVal kelvin As Double) As Double
        If kelvin >= 273.15 Then
            Return Math.Exp(-5800.2206 / kelvin + 1.3914993 - 0.048640239 * kelvin + 0.000041764768 * kelvin ^ 2 -
                            0.000000014452093 * kelvin ^ 3 + 6.5459673 * Math.Log(kelvin))
        End If
        Return Math.Exp(-5674.5359 / kelvin + 6.3925247 - 0.009677843 * kelvin + 0.00000062215701 * kelvin ^ 2 +
                        0.0000000020747825 * kelvin ^ 3 - 0.0000000000009484024 * kelvin ^ 4 + 4.1635019 * Math.Log(kelvin))
    End Function

    ''' <summary> Slope of the saturation vapour pressure curve (Pa/K) at a temperature in kelvin. </summary>
    Public Function grads(ByVal kelvin As Double) As Double
        Return (pws(kelvin + 0.01) - pws(kelvin - 0.01)) / 0.02
    End Function

    ''' <summary> Humidity ratio (kg water / kg dry air) of air whose vapour pressure is e. </summary>
    Private Function HumidityRatio(ByVal e As Double, ByVal P As Double) As Double
        Return EpsWater * e / (P - e)
    End Function

    ''' <summary>
    ''' Humidity ratio from the psychrometer equation (wet bulb over water).
    ''' </summary>
    Private Function HumidityRatioWB(ByVal Twb As Double, ByVal Tdb As Double, ByVal P As Double) As Double
        Dim Ws As Double = HumidityRatio(pws(Twb + 273.15), P)
        Return ((2501 - 2.326 * Twb) * Ws - 1.006 * (Tdb - Twb)) / (2501 + 1.86 * Tdb - 4.186 * Twb)
    End Function

    ''' <summary> Enthalpy (J/kg dry air) of air at a dry bulb and humidity ratio. </summary>
    Private Function Enthalpy(ByVal Tdb As Double, ByVal W As Double) As Double
        Return cp_dryAir * Tdb + W * (latentHeat0 + cp_vapour * Tdb)
    End Function

    ''' <summary> Vapour pressure (Pa) of the air. 30 °C dry, 20 °C wet at 101325 Pa: about 1686 Pa. </summary>
    Public Function VapourPressureWB(ByVal Twb As Double, ByVal Tdb As Double, ByVal P As Double) As Double
        Dim W As Double = HumidityRatioWB(Twb, Tdb, P)
        Return P * W / (EpsWater + W)
    End Function

    ''' <summary> Enthalpy in J/kg of dry air. 30 °C dry, 20 °C wet at 101325 Pa: about 57100. </summary>
    Public Function EnthalpyWB(ByVal Twb As Double, ByVal Tdb As Double, ByVal P As Double) As Double
        Return Enthalpy(Tdb, HumidityRatioWB(Twb, Tdb, P))
    End Function

    Public Function EnthalpyWB_kJ(ByVal Twb As Double, ByVal Tdb As Double, ByVal P As Double) As Double
        Return EnthalpyWB(Twb, Tdb, P) / 1000.0
    End Function

    ''' <summary>
    ''' Dew point (°C): the temperature whose saturation pressure equals the vapour pressure.
    ''' </summary>
    Public Function DewPointWB(ByVal Twb As Double, ByVal Tdb As Double, ByVal P As Double) As Double
        Dim e As Double = VapourPressureWB(Twb, Tdb, P)
        If e <= 0 Then Return -273.15
        Dim lo As Double = -100, hi As Double = Math.Max(Tdb, Twb) + 1
        For i As Integer = 1 To 60
            Dim mid As Double = (lo + hi) / 2
            If pws(mid + 273.15) > e Then hi = mid Else lo = mid
        Next
        Return (lo + hi) / 2
    End Function

    ''' <summary>
    ''' Specific entropy of the moist air, J/(kg K), from 0 °C and 101325 Pa for the dry air and
    ''' saturated liquid water at 0 °C for the vapour.
    ''' </summary>
    Public Function SpecificEntropyWB(ByVal Twb As Double, ByVal Tdb As Double, ByVal P As Double) As Double
        Dim T As Double = Tdb + 273.15
        Dim e As Double = VapourPressureWB(Twb, Tdb, P)
        Dim W As Double = EpsWater * e / (P - e)
        Dim sAir As Double = cp_dryAir * Math.Log(T / 273.15) - R_dryAir * Math.Log((P - e) / 101325.0)
        Dim sVapour As Double = latentHeat0 / 273.15 + cp_vapour * Math.Log(T / 273.15)
        If e > 0 Then sVapour -= R_vapour * Math.Log(e / pws(273.15))
        Return sAir + W * sVapour
    End Function

    Public Function SpecificEntropy_kJ(ByVal Twb As Double, ByVal Tdb As Double, ByVal P As Double) As Double
        Return SpecificEntropyWB(Twb, Tdb, P) / 1000.0
    End Function

    ''' <summary> Density of the moist air, kg/m3: the dry air and the vapour by their partial pressures. </summary>
    Public Function WetDensityWB(ByVal Twb As Double, ByVal Tdb As Double, ByVal P As Double) As Double
        Dim T As Double = Tdb + 273.15
        Dim e As Double = VapourPressureWB(Twb, Tdb, P)
        Return (P - e) / (R_dryAir * T) + e / (R_vapour * T)
    End Function

    ''' <summary> Dynamic viscosity of the air (Pa s) by Sutherland's law at the dry bulb, both in kelvin. </summary>
    Public Function ViscosityDBTWB(ByVal TdbKelvin As Double, ByVal TwbKelvin As Double) As Double
        Return 0.000001458 * TdbKelvin ^ 1.5 / (TdbKelvin + 110.4)
    End Function

    ''' <summary>
    ''' Relative humidity in percent of air at a dry bulb whose vapour pressure is e.
    ''' </summary>
    Public Function RelativeHumidity(ByVal e As Double, ByVal Tdb As Double) As Double
        Return 100.0 * e / pws(Tdb + 273.15)
    End Function

    ''' <summary>
    ''' Liquid water (kg/kg dry air) carried by air at a relative humidity (%): none up to
    ''' saturation; beyond it, the excess share of the saturation humidity at the triple point.
    ''' </summary>
    Public Function MoistureFromRH(ByVal rh As Double, ByVal P As Double) As Double
        If rh <= 100 Then Return 0
        Return (rh - 100) / 100 * HumidityRatio(pws(273.16), P)
    End Function

    ''' <summary> Moisture (kg/kg) whose latent heat at 0 °C is the given heat (J/kg). </summary>
    Public Function SpecificHumidityFromHWL(ByVal heat As Double) As Double
        Return heat / latentHeat0
    End Function

    ''' <summary> Molar mass (kg/mol) of moist air with a specific humidity (kg water / kg moist air). </summary>
    Public Function Molmass_Moist_Air_(ByVal specificHumidity As Double) As Double
        Return 1.0 / ((1 - specificHumidity) / molDryAir + specificHumidity / molWater)
    End Function

    ''' <summary>
    ''' Dry bulb (°C) at which air of the given relative humidity (%) and pressure has the given
    ''' enthalpy (J/kg).
    ''' </summary>
    Public Function DBFromHWL(ByVal H As Double, ByVal rh As Double, ByVal P As Double) As Double
        Dim lo As Double = -100, hi As Double = 200
        For i As Integer = 1 To 80
            Dim mid As Double = (lo + hi) / 2
            Dim e As Double = Math.Min(rh / 100 * pws(mid + 273.15), P * 0.99)
            If Enthalpy(mid, HumidityRatio(e, P)) > H Then hi = mid Else lo = mid
        Next
        Return (lo + hi) / 2
    End Function

    ''' <summary>
    ''' Wet bulb (°C) of air with the given enthalpy (J/kg): the temperature of saturated air of
    ''' that enthalpy.
    ''' </summary>
    Public Function WBFromEnthalpy(ByVal H As Double, ByVal P As Double) As Double
        Dim lo As Double = -100, hi As Double = 100
        For i As Integer = 1 To 80
            Dim mid As Double = (lo + hi) / 2
            If Enthalpy(mid, HumidityRatio(Math.Min(pws(mid + 273.15), P * 0.99), P)) > H Then hi = mid Else lo = mid
        Next
        Return (lo + hi) / 2
    End Function

End Module
