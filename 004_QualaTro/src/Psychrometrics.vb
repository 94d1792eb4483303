''' <summary>
''' Moist-air properties behind Maths.PsycroGetTemps and TypeAirPyschro. Temperatures are in °C
''' unless a name says kelvin, pressures in Pa, moisture in kg water per kg dry air, energies in J/kg.
''' </summary>
Public Module Psychrometrics

    ''' <summary>Universal gas constant, J/(kmol K).</summary>
    Public Const R_gasGeneral As Double = 8314.462618
    ''' <summary>Divisor of grads in TypeAirPyschro.ka and kw.</summary>
    Public Const eleven31 As Double = 1131
    Private Const MolmassDryAir As Double = 0.028965
    Private Const MolmassWater As Double = 0.018015
    Private Const Epsilon As Double = 0.62198
    Private Const CpDryAir As Double = 1006
    Private Const CpVapour As Double = 1860
    Private Const CpWater As Double = 4186
    Private Const LatentAt0 As Double = 2501000

    ''' <summary>Saturation vapour pressure over water (Magnus form), Pa.</summary>
    Public Function SaturationPressure(t As Double) As Double
        Return 610.94 * Math.Exp(17.625 * t / (t + 243.04))
    End Function

    ''' <summary>Moisture content of saturated air at t and pressure p.</summary>
    Public Function CalcWS(t As Double, p As Double) As Double
        Return MoistureFromVapourPressure(SaturationPressure(t), p)
    End Function

    ''' <summary>Enthalpy of water vapour at t, J/kg.</summary>
    Public Function CalcEnthalpy2(t As Double) As Double
        Return LatentAt0 + CpVapour * t
    End Function

    ''' <summary>Moisture content of air from its wet and dry bulb temperatures.</summary>
    Public Function MoistureWB(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Return ((LatentAt0 - (CpWater - CpVapour) * wetBulb) * CalcWS(wetBulb, p) - CpDryAir * (dryBulb - wetBulb)) /
               (LatentAt0 + CpVapour * dryBulb - CpWater * wetBulb)
    End Function

    ''' <summary>Vapour pressure of air with this moisture content, Pa.</summary>
    Public Function VapourPressureFromMoisture(x As Double, p As Double) As Double
        Return p * x / (Epsilon + x)
    End Function

    ''' <summary>Moisture content of air whose vapour pressure is pw.</summary>
    Public Function MoistureFromVapourPressure(pw As Double, p As Double) As Double
        Return Epsilon * pw / (p - pw)
    End Function

    ''' <summary>Relative humidity in percent from wet and dry bulb: 20 °C dry and wet bulb give 100.</summary>
    Public Function CalcRH(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Return 100 * VapourPressureWB(wetBulb, dryBulb, p) / SaturationPressure(dryBulb)
    End Function

    Public Function VapourPressureWB(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Return VapourPressureFromMoisture(MoistureWB(wetBulb, dryBulb, p), p)
    End Function

    ''' <summary>Enthalpy of moist air per kg dry air, J/kg.</summary>
    Public Function EnthalpyWB(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Return EnthalpyDB(dryBulb, MoistureWB(wetBulb, dryBulb, p))
    End Function

    Public Function EnthalpyWB_kJ(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Return EnthalpyWB(wetBulb, dryBulb, p) / 1000
    End Function

    Private Function EnthalpyDB(dryBulb As Double, x As Double) As Double
        Return CpDryAir * dryBulb + x * CalcEnthalpy2(dryBulb)
    End Function

    ''' <summary>Dew point, the temperature whose saturation pressure is the vapour pressure.</summary>
    Public Function DewPointWB(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Dim g As Double = Math.Log(VapourPressureWB(wetBulb, dryBulb, p) / 610.94)
        Return 243.04 * g / (17.625 - g)
    End Function

    ''' <summary>Specific heat of moist air per kg dry air, J/(kg K).</summary>
    Public Function SpecificEntropyWB(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Return CpDryAir + CpVapour * MoistureWB(wetBulb, dryBulb, p)
    End Function

    Public Function SpecificEntropy_kJ(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Return SpecificEntropyWB(wetBulb, dryBulb, p) / 1000
    End Function

    ''' <summary>Density of moist air, kg/m³: dry air and vapour partial densities.</summary>
    Public Function WetDensityWB(wetBulb As Double, dryBulb As Double, p As Double) As Double
        Dim pw As Double = VapourPressureWB(wetBulb, dryBulb, p)
        Dim tk As Double = dryBulb + 273.15
        Return (p - pw) / (R_gasGeneral / (MolmassDryAir * 1000) * tk) + pw / (R_gasGeneral / (MolmassWater * 1000) * tk)
    End Function

    ''' <summary>Dynamic viscosity of air by Sutherland's law at the dry bulb (kelvin), Pa s.</summary>
    Public Function ViscosityDBTWB(dryBulbK As Double, wetBulbK As Double) As Double
        Return 0.000001458 * dryBulbK ^ 1.5 / (dryBulbK + 110.4)
    End Function

    ''' <summary>Moisture that energy hwl (J/kg) evaporates.</summary>
    Public Function SpecificHumidityFromHWL(hwl As Double) As Double
        Return hwl / LatentAt0
    End Function

    ''' <summary>Molar mass of moist air, kg/mol, for a specific humidity (kg water per kg moist air).</summary>
    Public Function Molmass_Moist_Air_(specificHumidity As Double) As Double
        Return 1 / ((1 - specificHumidity) / MolmassDryAir + specificHumidity / MolmassWater)
    End Function

    ''' <summary>Temperature factor T^1.5 of the kinetic-theory transport laws (T in kelvin).</summary>
    Public Function grads(temperatureK As Double) As Double
        Return temperatureK ^ 1.5
    End Function

    ''' <summary>Dry bulb at which air of relative humidity rh (percent) has enthalpy h.</summary>
    Public Function DBFromHWL(h As Double, rh As Double, p As Double) As Double
        Return Bisect(Function(t) EnthalpyDB(t, MoistureFromVapourPressure(rh / 100 * SaturationPressure(t), p)) - h)
    End Function

    ''' <summary>Wet bulb of air with enthalpy h: the saturated temperature of equal enthalpy.</summary>
    Public Function WBFromEnthalpy(h As Double, p As Double) As Double
        Return Bisect(Function(t) EnthalpyDB(t, CalcWS(t, p)) - h)
    End Function

    ''' <summary>Root of a rising function of temperature between -100 and 100 °C.</summary>
    Private Function Bisect(f As Func(Of Double, Double)) As Double
        Dim lo As Double = -100, hi As Double = 100
        For i = 1 To 60
            Dim m As Double = (lo + hi) / 2
            If f(m) > 0 Then hi = m Else lo = m
        Next
        Return (lo + hi) / 2
    End Function

End Module
