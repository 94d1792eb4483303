''' <summary>
''' Holds physical constants for air, water vapour and the body, plus public and private
''' psychrometric and heat-exchange functions. Every function shown returns 0 whatever its
''' arguments, and no shown member reads or writes the private fields. So callers of findACP,
''' fPsyEnthalpy and fHstACPMcPSkinTemp always get 0.
''' </summary>
Public Class CoolingACP2

    ''' <summary>
    ''' Specific heat of the body in J/kg*K, the same unit family as cCpDryAir rather than the
    ''' kJ-based cCpWater.
    ''' </summary>
    Public Const cThermalCapBody As Double = 3490 ' J/kg *K
    ''' <summary>
    ''' Molar masses of water and dry air. Their ratio, 18.016/28.9664 ≈ 0.622, is the usual factor
    ''' that turns a vapour-to-dry-air pressure ratio into a humidity ratio.
    ''' </summary>
    Public Const cMw As Double = 18.016
    Public Const cMa As Double = 28.9664
    Public Const cBBf As Double = 1.0048
    Public Const cCpVair As Double = 1014 ' J/kg
    ''' <summary>
    ''' Units are mixed across these constants: cCpDryAir, cCpWaterVap and cCvDryAir are in J/kg*K,
    ''' while cCpWater and the two latent heats are in kJ, so a formula combining them needs a
    ''' factor of 1000.
    ''' </summary>
    Public Const cCpDryAir As Double = 1005 ' J/kg*K, 1.005 kJ/kg*K, dry air at 0 C and 1 atm
    Public Const cCpWaterVap As Double = 1884 ' 1.884 kJ/kg*K,  steam
    ''' <summary>
    ''' With cCpDryAir this gives 1005/718 ≈ 1.40, matching cAdibaticCoeffDryAir.
    ''' </summary>
    Public Const cCvDryAir As Double = 718

    Public Const cCvMoistVap As Double = 1422
    Public Const cCpWater As Double = 4.183 ' kJ/kg*K,  water, liquid
    Public Const cLatentHFusionIce As Double = 333.5 ' kJ/kg, water, solid
    Public Const cLatentHEvapWater As Double = 2453.7 ' kJ/kg, water, liquid
    Public Const cAdibaticCoeffVair As Double = 1.398  '  cp/cv
    Public Const cAdibaticCoeffDryAir As Double = 1.4  '  cp/cv
    Public Const cAdiabaticCoeffMoistVap As Double = 1.337  '  cp/cv
    Public Const cGrav As Double = 9.80665
    ''' <summary>
    ''' Offset added to a Celsius reading to get kelvin, e.g. 25 °C becomes 298.15 K.
    ''' </summary>
    Public Const cAbsZero As Double = 273.15
    ''' <summary>
    ''' Both specific gas constants follow from cUnivGasConst taken per kmol: 8314.36/18.016 ≈ 461.5
    ''' for vapour and 8314.36/28.9664 ≈ 287.0 for dry air.
    ''' </summary>
    Public Const cGasConstMoistVap As Double = 461.5
    Public Const cGasConstDryAir As Double = 287.035
    Public Const cMMassAr As Double = 39.944
    Public Const cMMassCO2 As Double = 44.01
    Public Const cMMassCO As Double = 28.01
    Public Const cMMassCH4 As Double = 16.042
    Public Const cMMassN2 As Double = 28.016
    Public Const cMMassO2 As Double = 32.0
    Public Const cMMassH20 As Double = 18.016
    Public Const cUnivGasConst As Double = 8.31436
    ''' <summary>
    ''' Counted per kmol, like the gas constant above, which is why it is 1000 times the per-mole
    ''' figure.
    ''' </summary>
    Public Const AvogadroNo As Double = 6.02283E+26
    Public Const cStdSurfArea As Double = 1.8
    ''' <summary>
    ''' Standard atmosphere in kPa.
    ''' </summary>
    Public Const cStdAtmosphericP As Double = 101.325

    Private HeatLoss As Double
    Private QS2, DBC, WBC, APV, RelativeHumidity, DewPointTemp, AbsoluteH, Enthalpy, VHum, VotalDensity As Double
    Private FGWB, FGLambda, FGS, FGp, FGVP, FGHUM, FGDEN, FGDP, FGR_, FGh, FGFLOW As Double
    Private FGTWC, FGTCD, FGTCD2, FGTNew As Double

    Private Function fSaturationPressure(ByVal a As Double) As Double
        Return 0
    End Function
    ''' <summary>
    ''' Returns 0 for any arguments; the last six parameters are optional, so callers can pass only
    ''' the five air and wind conditions.
    ''' </summary>
    Public Function findACP(WB As Double, DB As Double, Trad As Double, BaroP As Double,
        RelWindSpeed As Double, Optional icloc As Double = 0.55, Optional icl As Double = 0.45,
        Optional fr As Double = 0.75, Optional SkinTempLimit As Double = 36,
        Optional RclSupplied As Double = 0, Optional fclSupplied As Double = 0) As Double

        findACP = 0

    End Function
    Private Function fVaporPressure(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    Private Function fVaporDensity(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    Private Function fSpecificSaturation(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    Private Function fHumidityRatio(ByVal a As Double) As Double
        Return 0
    End Function
    Private Function fRelHumidity(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    Public Function fPsyEnthalpy(ByVal WB As Double, ByVal DB As Double, ByVal BaroP As Double) As Double
        Return 0
    End Function
    Private Function fDewPoint(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    Private Function fAbsoluteHumidity(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    Private Function fHumidVolume(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    Private Function fConvectiveCoeff(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double) As Double
        Return 0
    End Function
    Private Function fRadiantCoeff(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double, ByVal e As Double, ByVal g As Double, ByVal h As Double) As Double
        Return 0
    End Function
    Private Function fHeatBalance(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double, ByVal e As Double, ByVal g As Double, ByVal h As Double, ByVal i As Double) As Double
        Return 0
    End Function
    Private Function fSkinHeatLoss(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double, ByVal e As Double, ByVal g As Double, ByVal h As Double, ByVal i As Double, ByVal j As Double) As Double
        Return 0
    End Function
    Private Function fEvapHeat(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    ''' <summary>
    ''' CalcType is an Integer selector, but the result is 0 whatever value or conditions are
    ''' passed.
    ''' </summary>
    Public Function fHstACPMcPSkinTemp(WB As Double, DB As Double, Trad As Double, BaroP As Double,
        RelWindSpeed As Double, MetRate As Double, icloc As Double, icl As Double, fr As Double, CalcType As Integer) As Double

        fHstACPMcPSkinTemp = 0

    End Function

End Class
