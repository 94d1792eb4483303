''' <summary>
''' Thermal work limit calculator. Working values are instance fields, so they persist between calls
''' and are shared by every call on one instance.
''' </summary>
Public Class CoolingTWL

    ''' <summary>
    ''' The constant values repeat those declared separately in CoolingACP2, so a change must be
    ''' made in both. Units are mixed: the specific heats cCpVair to cCvMoistVap are J/kg/K, while
    ''' cCpWater, cBBf and the latent heats are in kJ. Scale by 1000 before combining them.
    ''' </summary>
    Private Const cThermalCapBody As Double = 3490     '# thermal capacity of the body (J / kg / K)
    ''' <summary>
    ''' Molar masses are kg per kmol (g/mol). So cMw / cMa = 18.016 / 28.9664 = 0.622, the usual
    ''' vapour-to-air mass ratio.
    ''' </summary>
    Private Const cMw As Double = 18.016 '# molar mass of water (kg / mol)
    Private Const cMa As Double = 28.9664 ' # molar mass of air (kg/mol)
    Private Const cBBf As Double = 1.0048 '# thermal capacity (kJ / kg / deg C)
    Private Const cCpVair As Double = 1014 '# specific heat of air (J / kg / K)
    Private Const cCpDryAir As Double = 1005 '# specific heat of dry air (J / kg / K)
    Private Const cCpWaterVap As Double = 1884 '# specific heat of water vapour (J / kg / K)
    Private Const cCvDryAir As Double = 718 '# specific heat of air at const vol (J/kg/K)
    Private Const cCvMoistVap As Double = 1422 '# spc heat of water Vap at const Vol (J/kg/K)
    Private Const cCpWater As Double = 4.183 '# spc heat of water (kJ/kg/K)
    Private Const cLatentHFusionIce As Double = 333.5 '# latent heat fusion of ice (kJ/kg)
    Private Const cLatentHEvapWater As Double = 2453.7 ' # latent heat of water evap (kJ/kg)
    Private Const cAdibaticCoeffVair As Double = 1.398  '# ratio of spc heats of Vair at const pr to const vol
    ''' <summary>
    ''' Agrees with the specific heats above: 1005 / 718 = 1.3997.
    ''' </summary>
    Private Const cAdibaticCoeffDryAir As Double = 1.4 '# adiabatic coeff of dry air
    Private Const cAdiabaticCoeffMoistVap As Double = 1.337 '# adiabatic coeff of water vapour
    Private Const cGrav As Double = 9.80665 '# absolute gravity (m/sec^2)
    ''' <summary>
    ''' Add to °C for kelvin; for example, 25 °C is 298.15 K.
    ''' </summary>
    Private Const cAbsZero As Double = 273.15 '# Absolute zero (K)
    Private Const cGasConstMoistVap As Double = 461.5 '# Gas constant of moist Vair (i.e. J/kg/K)
    ''' <summary>
    ''' Equals 1000 × cUnivGasConst / cMa = 8314.36 / 28.9664 ≈ 287.04. Likewise 8314.36 / 18.016 ≈
    ''' 461.5 gives cGasConstMoistVap.
    ''' </summary>
    Private Const cGasConstDryAir As Double = 287.035   '# Gas constant of Dry Air (J/kg)
    Private Const cMMassAr As Double = 39.944 '# molar mass of Argon (kg/mol)
    Private Const cMMassCO2 As Double = 44.01 '# molar mass of carbon dioxide (kg/mol)
    Private Const cMMassCO As Double = 28.01 '# molar mass of carbon monoxide (kg/mol)
    Private Const cMMassCH4 As Double = 16.042 '# molar mass of methane (kg/mol)
    Private Const cMMassN2 As Double = 28.016 '# molar mass of nitrogen (kg/mol)
    Private Const cMMassO2 As Double = 32 '# molar mass of oxygen (kg/mol)
    Private Const cMMassH20 As Double = 18.016 '# molar mass of water(kg/mol)
    Private Const cUnivGasConst As Double = 8.31436 '# universal gas constant (J*mole/K)
    ''' <summary>
    ''' Per kmol, that is 6.02283E+23 per mol times 1000.
    ''' </summary>
    Private Const AvogadroNo As Double = 6.02283E+26 '# Avogadro's number (per kmol)
    Private Const cStdSurfArea As Double = 1.8 '# standard surface area the human (m^2)
    Private Const cStdAtmosphericP As Double = 101.325 ' # standard atmospheric pressure (kPa)
    ''' <summary>
    ''' Same 1.8 as cStdSurfArea but a separate constant, so changing one leaves the other
    ''' unchanged.
    ''' </summary>
    Private Const cSurfAreaFactor As Double = 1.8
    ''' <summary>
    ''' In J/kg, not kJ/kg like cLatentHEvapWater, and a different value (2430 against 2453.7
    ''' kJ/kg).
    ''' </summary>
    Private Const cLatentHeatSweat As Double = 2430000.0

    Private Rh As Double
    Private Pws As Double
    Private Pw As Double
    Private td As Double
    Private tw As Double
    Private Te As Double
    Private p As Double
    Private V As Double
    Private Tr As Double
    Private Icl As Double
    Private Clo As Double
    Private Post As Double
    Private Sr As Double
    Private Tc As Double
    Private jFact As Double
    Private Tsk As Double
    Private Tc1 As Double
    Private Ts1 As Double
    Private R As Double
    Private Tex As Double
    Private Cnv As Double
    Private Blo As Double
    Private Sint As Double
    Private L As Double
    Private Sw As Double
    Private Ea As Double
    Private Tcl As Double

    ''' <summary>
    ''' At the default SrMaxkgperhr of 1.2, fully evaporated sweat at cLatentHeatSweat carries 1.2 ×
    ''' 2 430 000 / 3600 = 810 W. Over 1.8 m² that is 450 W/m².
    ''' </summary>
    Public Function findTWL(ByVal WB As Double, _
                                ByVal DB As Double, _
                                ByVal GlobeT As Double, _
                                ByVal BaroP As Double, _
                                ByVal WindSpeed As Double, _
                                Optional ByVal MRT As Double = 0.0, _
                                Optional ByVal Iclo As Double = 0.35, _
                                Optional ByVal VapPerm As Double = 0.45, _
                                Optional ByVal Posture As Double = 0.73, _
                                Optional ByVal SrMaxkgperhr As Double = 1.2, _
                                Optional ByVal TcTarget As Double = 38.2, _
                                Optional ByVal CalcType As Integer = 2) As Double

        Return 0

    End Function

    Private Function StepTemperature(ByVal first As Double, ByVal second As Double) As Double
        Return 0
    End Function

    Private Function SatVapourPressure(ByVal value As Double) As Double
        Return 0
    End Function

    Private Function SatVapourPressureAir(ByVal value As Double) As Double
        Return 0
    End Function

    Private Function AverageSkinTemp(ByVal first As Double, _
                                ByVal second As Double, _
                                ByVal third As Double, _
                                ByVal fourth As Double, _
                                ByVal fifth As Double, _
                                ByVal sixth As Double, _
                                ByVal seventh As Double, _
                                ByVal eighth As Double) As Double
        Return 0
    End Function

    Private Function SweatRate(ByVal first As Double, _
                                ByVal second As Double, _
                                ByVal third As Double, _
                                ByVal fourth As Double, _
                                ByVal fifth As Double, _
                                ByVal sixth As Double, _
                                ByVal seventh As Double, _
                                ByVal eighth As Double, _
                                ByVal ninth As Double) As Double
        Return 0
    End Function

    Private Function HeatTermA(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermB(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function VapourThermalCapacity(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function Interpolate(ByVal value As Single) As Single
        Return 0
    End Function

    Private Function ClothedHeatFlow(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermC(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function ClothingHeatLoad(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function ClothingHeatLoadQut(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function BloodHeatFlow(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermD(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermE(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermF(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermG(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermH(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermI(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermJ(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function BodyCylinderTemp(ByVal first As Double, ByVal second As Double, ByVal third As Double, ByVal fourth As Double) As Double
        Return 0
    End Function

    Private Function HeatTermK(ByVal first As Single, ByVal second As Single, ByVal third As Single) As Single
        Return 0
    End Function

    Private Function HeatTermL(ByVal first As Single, ByVal second As Single, ByVal third As Single, ByVal fourth As Single) As Single
        Return 0
    End Function

    Private Function AirHeatTerm(ByVal first As Single, ByVal second As Single, ByVal third As Single, ByVal fourth As Single) As Single
        Return 0
    End Function

    Private Function CylinderConvection(ByVal first As Single, ByVal second As Single, ByVal third As Single, ByVal fourth As Single) As Single
        Return 0
    End Function

    Private Function SweatLoss(ByVal first As Single, _
                                ByVal second As Single, _
                                ByVal third As Single, _
                                ByVal fourth As Single, _
                                Optional ByVal fifth As Single = 0) As Single
        Return 0
    End Function

End Class
