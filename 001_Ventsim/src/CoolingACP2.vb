''' <summary>
''' Air cooling power calculator. Its constants repeat CoolingTWL's values in separate declarations,
''' so a change must be made in both.
''' </summary>
Public Class CoolingACP2

    ''' <summary>
    ''' These are Public Const. .NET copies const values into each referencing assembly at build
    ''' time, so callers in other assemblies must be rebuilt after a change.
    ''' </summary>
    Public Const cThermalCapBody As Double = 3490     '# thermal capacity of the body (J / kg / K)
    ''' <summary>
    ''' Same value as cMMassH20 below; the two must stay equal.
    ''' </summary>
    Public Const cMw As Double = 18.016 '# molar mass of water (kg / mol)
    Public Const cMa As Double = 28.9664 ' # molar mass of air (kg/mol)
    ''' <summary>
    ''' 1.0048 kJ/kg/°C is close to, but not equal to, cCpDryAir / 1000 = 1.005 or cCpVair / 1000 =
    ''' 1.014.
    ''' </summary>
    Public Const cBBf As Double = 1.0048 '# thermal capacity (kJ / kg / deg C)
    Public Const cCpVair As Double = 1014 '# specific heat of air (J / kg / K)
    Public Const cCpDryAir As Double = 1005 '# specific heat of dry air (J / kg / K)
    Public Const cCpWaterVap As Double = 1884 '# specific heat of water vapour (J / kg / K)
    Public Const cCvDryAir As Double = 718 '# specific heat of air at const vol (J/kg/K)
    Public Const cCvMoistVap As Double = 1422 '# spc heat of water Vap at const Vol (J/kg/K)
    ''' <summary>
    ''' kJ/kg/K, while cCpDryAir above is J/kg/K; multiply by 1000 before combining.
    ''' </summary>
    Public Const cCpWater As Double = 4.183 '# spc heat of water (kJ/kg/K)
    Public Const cLatentHFusionIce As Double = 333.5 '# latent heat fusion of ice (kJ/kg)
    Public Const cLatentHEvapWater As Double = 2453.7 ' # latent heat of water evap (kJ/kg)
    Public Const cAdibaticCoeffVair As Double = 1.398  '# ratio of spc heats of Vair at const pr to const vol
    Public Const cAdibaticCoeffDryAir As Double = 1.4 '# adiabatic coeff of dry air
    Public Const cAdiabaticCoeffMoistVap As Double = 1.337 '# adiabatic coeff of water vapour
    Public Const cGrav As Double = 9.80665 '# absolute gravity (m/sec^2)
    Public Const cAbsZero As Double = 273.15 '# Absolute zero (K)
    Public Const cGasConstMoistVap As Double = 461.5 '# Gas constant of moist Vair (i.e. J/kg/K)
    Public Const cGasConstDryAir As Double = 287.035   '# Gas constant of Dry Air (J/kg)
    Public Const cMMassAr As Double = 39.944 '# molar mass of Argon (kg/mol)
    Public Const cMMassCO2 As Double = 44.01 '# molar mass of carbon dioxide (kg/mol)
    Public Const cMMassCO As Double = 28.01 '# molar mass of carbon monoxide (kg/mol)
    Public Const cMMassCH4 As Double = 16.042 '# molar mass of methane (kg/mol)
    Public Const cMMassN2 As Double = 28.016 '# molar mass of nitrogen (kg/mol)
    Public Const cMMassO2 As Double = 32 '# molar mass of oxygen (kg/mol)
    Public Const cMMassH20 As Double = 18.016 '# molar mass of water(kg/mol)
    ''' <summary>
    ''' J per mol per K. With molar masses in kg/kmol, 8314.36 / cMa ≈ 287.04 matches
    ''' cGasConstDryAir.
    ''' </summary>
    Public Const cUnivGasConst As Double = 8.31436 '# universal gas constant (J*mole/K)
    Public Const AvogadroNo As Double = 6.02283E+26 '# Avogadro's number (per kmol)
    Public Const cStdSurfArea As Double = 1.8 '# standard surface area the human (m^2)
    Public Const cStdAtmosphericP As Double = 101.325 ' # standard atmospheric pressure (kPa)
    ''' <summary>
    ''' Private, unlike the constants above, and separate from cStdSurfArea though both are 1.8.
    ''' </summary>
    Private Const cSurfAreaFactor As Double = 1.8
    ''' <summary>
    ''' J/kg, a thousand times the scale of cLatentHEvapWater's kJ/kg.
    ''' </summary>
    Private Const cLatentHeatSweat As Double = 2430000.0

    ''' <summary>
    ''' Working values are instance fields, so they persist between calls and are shared by every
    ''' call on one instance.
    ''' </summary>
    Private tw As Double
    Private td As Double
    Private p As Double
    Private V As Double
    Private Tr As Double
    Private Tsk As Double
    Private Tcl As Double
    Private Tav As Double
    Private Tex As Double
    Private Cnv As Double
    Private Hr As Double
    Private Hc As Double
    Private He As Double
    Private Sint As Double
    Private S As Double
    Private E As Double
    Private Ea As Double
    Private Pws As Double
    Private Pw As Double
    Private L As Double
    Private R As Double
    Private Rcl As Double
    Private Fcl As Double
    Private Ur As Double
    Private Rh As Double
    Private Blo As Double

    Private Function SatVapourPressure(ByVal value As Double) As Double
        Return 0
    End Function

    Public Function findACP(ByVal WB As Double, _
                                ByVal DB As Double, _
                                ByVal Trad As Double, _
                                ByVal BaroP As Double, _
                                ByVal RelWindSpeed As Double, _
                                Optional ByVal icloc As Double = 0.55, _
                                Optional ByVal icl As Double = 0.45, _
                                Optional ByVal fr As Double = 0.75, _
                                Optional ByVal SkinTempLimit As Double = 36.0, _
                                Optional ByVal RclSupplied As Double = 0, _
                                Optional ByVal fclSupplied As Double = 0) As Double

        Return 0

    End Function

    Private Function VolumeThermalCapacity(ByVal first As Double, _
                        ByVal second As Double, _
                        ByVal third As Double) As Double
        Return 0
    End Function

    Private Function RadiationFactor(ByVal first As Double, ByVal second As Double, ByVal third As Double) As Double
        Return 0
    End Function

    Private Function AverageSkinTemp(ByVal first As Double, ByVal second As Double, ByVal third As Double) As Double
        Return 0
    End Function

    Private Function SweatRate(ByVal value As Double) As Double
        Return 0
    End Function

    Private Function EvaporationTerm(ByVal first As Double, ByVal second As Double, ByVal third As Double) As Double
        Return 0
    End Function

    Public Function fPsyEnthalpy(ByVal WB As Double, ByVal DB As Double, ByVal BaroP As Double) As Double
        Return 0
    End Function

    Private Function ConvectionFactor(ByVal first As Double, ByVal second As Double, ByVal third As Double) As Double
        Return 0
    End Function

    Private Function VapourThermalCapacity(ByVal first As Double, ByVal second As Double, ByVal third As Double) As Double
        Return 0
    End Function

    Private Function Interpolate(ByVal first As Double, _
                               ByVal second As Double, _
                               ByVal third As Double) As Double
        Return 0
    End Function

    Private Function ClothedHeatFlow(ByVal first As Double, _
                                ByVal second As Double, _
                                ByVal third As Double, _
                                ByVal fourth As Double) As Double
        Return 0
    End Function

    Private Function CoolingPowerTerm(ByVal first As Double, _
                        ByVal second As Double, _
                        ByVal third As Double, _
                        ByVal fourth As Double, _
                        ByVal fifth As Double, _
                        ByVal sixth As Double, _
                        ByVal seventh As Double) As Double
        Return 0
    End Function

    Private Function ClothingHeatLoad(ByVal first As Double, _
                               ByVal second As Double, _
                               ByVal third As Double, _
                               ByVal fourth As Double, _
                               ByVal fifth As Double, _
                               ByVal sixth As Double, _
                               ByVal seventh As Double, _
                               ByVal eighth As Double) As Double
        Return 0
    End Function

    Private Function ClothingHeatLoadQut(ByVal first As Double, _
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

    Private Function BloodHeatFlow(ByVal first As Double, ByVal second As Double, ByVal third As Double) As Double
        Return 0
    End Function

    ''' <summary>
    ''' Unlike findACP, this has no optional parameters, so every clothing and rate value must be
    ''' passed.
    ''' </summary>
    Public Function fHstACPMcPSkinTemp(ByVal WB As Double, _
                                            ByVal DB As Double, _
                                            ByVal Trad As Double, _
                                            ByVal BaroP As Double, _
                                            ByVal RelWindSpeed As Double, _
                                            ByVal MetRate As Double, _
                                            ByVal icloc As Double, _
                                            ByVal icl As Double, _
                                            ByVal fr As Double, _
                                            ByVal CalcType As Integer) As Double

        Return 0

    End Function

End Class

''' <summary>
''' Every field is Public and per instance: any code can read or overwrite it between calls, and all
''' calls on one instance share the same fields. Give each concurrent caller its own instance.
''' </summary>
Public Class CoolACPfromBookRoutine

    Public tw As Double '# degree C
    Public td As Double '# degree C
    Public p As Double
    Public ur As Double
    Public rcl As Double
    Public fcl As Double
    Public icl As Double
    Public m As Double
    Public fr As Double
    Public u As Double
    Public sint As Double
    Public s As Double
    Public tex As Double
    Public e As Double
    Public ea As Double
    Public sex As Double
    Public t As Double
    Public cnv As Double
    Public tsk As Double
    Public br As Double
    Public r As Double
    Public hr As Double
    Public tav As Double
    Public tcl As Double
    Public tr As Double
    Public hc As Double
    Public he As Double
    Public l As Double
    Public recl As Double
    Public ev As Double
    Public w As Double
    Public es As Double
    Public acpm As Double
    Public x As Double
    Public a As Double
    Public b As Double
    Public c As Double
    Public d As Double
    Public w1 As Double
    Public DTSK As Double
    Public dw As Double


    Public Function findACP(ByVal TWIn As Double, _
                            ByVal TDIn As Double, _
                            ByVal PIn As Double, _
                            ByVal V As Double) As Double

        Return 0

    End Function
    Private Sub Iterate()

    End Sub
    Private Sub CalcTwl20()

    End Sub
    Private Sub CalcTwl21()

    End Sub
    Private Sub CalcSkinTemp()

    End Sub
    Private Sub CalcSweat()

    End Sub
    Private Sub CalcTwl15()

    End Sub
    Private Sub CalcThermalCapacity()

    End Sub
    Private Sub CalcMoistureLoss()

    End Sub
    ''' <summary>
    ''' The only Public step, so callers can run it directly against the instance's current fields.
    ''' </summary>
    Public Sub L1410()

    End Sub

End Class
