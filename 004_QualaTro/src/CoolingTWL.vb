''' <summary>
''' Offers two public entry points that take wet-bulb, dry-bulb, globe temperature, barometric
''' pressure and wind speed, backed by a region of private psychrometric and physiological helpers.
''' Every function shown returns 0, and SolveSkinTemp returns a tuple of three zeros. None of them
''' reads the private Double fields, so both entry points return 0 for any input.
''' </summary>
Public Class CoolingTWL
    Private TW, T, P, UR, RCL, FCL, ICL, M, FR, U, SINT, S, TEX, E, EA, SEX,
            RM, DT, TAV, TCL, TR, HC, HE, L, RECL, EV, W As Double

    ''' <summary>
    ''' Its defaults differ from FindTWLOriginal: clothing defaults to 0.55 instead of 0.35, and it
    ''' adds TcMin 37.6 and TcMax 39.5 around the same TcTarget of 38.2. The result is 0 whatever is
    ''' passed.
    ''' </summary>
    Function FindTWLAlternateMethod(wetBulb As Double, dryBulb As Double, globeTemp As Double, baroP As Double, windSpeed As Double, Optional MRT As Double = 0.0, Optional IcloDry As Double = 0.55, Optional icl As Double = 0.45, Optional posture As Double = 0.73, Optional srMaxkgperhr As Double = 1.2, Optional TcTarget As Double = 38.2, Optional calcType As Integer = 2, Optional TcMin As Double = 37.6, Optional TcMax As Double = 39.5) As Double
        Return 0
    End Function
    ''' <summary>
    ''' Returns the tuple (0, 0, 0) and never assigns l, so a variable a caller passes by reference
    ''' keeps its value.
    ''' </summary>
    Private Function SolveSkinTemp(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double, ByVal e As Double, ByVal g As Double, ByVal h As Double, ByVal i As Double, ByVal j As Double, ByRef l As Double) As (Double, Double, Double)
        Return (0, 0, 0)
    End Function


    ''' <summary>
    ''' Shares MRT 0.0, Posture 0.73, SrMaxkgperhr 1.2, TcTarget 38.2 and CalcType 2 with
    ''' FindTWLAlternateMethod. Switching a caller between the two with only the five required
    ''' arguments therefore changes only the clothing default, from 0.35 to 0.55.
    ''' </summary>
    Public Function FindTWLOriginal(ByVal WB As Double, ByVal DB As Double, ByVal GlobeT As Double, ByVal BaroP As Double, ByVal WindSpeed As Double, Optional ByVal MRT As Double = 0.0, Optional ByVal Iclo As Double = 0.35, Optional ByVal VapPerm As Double = 0.45, Optional ByVal Posture As Double = 0.73, Optional ByVal SrMaxkgperhr As Double = 1.2, Optional ByVal TcTarget As Double = 38.2, Optional ByVal CalcType As Integer = 2) As Double
        Return 0
    End Function
#Region "subroutines"


    Private Function CalcSaturationVP(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        Return 0
    End Function
    Private Function CalcRelHumidity(ByVal a As Double, ByVal b As Double) As Double
        Return 0
    End Function
    Private Function CalcBodyFat(ByVal a As Double) As Double
        Return 0
    End Function
    Private Function CalcSurfaceArea(ByVal a As Double) As Double
        Return 0
    End Function
    Private Function CalcPMV(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double, ByVal e As Double, ByVal g As Double, ByVal h As Double, ByVal i As Double) As Double
        Return 0
    End Function
    Private Function CalcWBGTWorkload(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double, ByVal e As Double, ByVal g As Double, ByVal h As Double, ByVal i As Double, ByVal j As Double, ByVal l As Double, ByVal m As Double) As Double
        Return 0
    End Function
    ''' <summary>
    ''' From here most helpers take and return Single, so Double values passed in are narrowed to
    ''' about seven significant digits. Under Option Strict On, that narrowing would need explicit
    ''' conversions.
    ''' </summary>
    Private Function CalcDewPoint(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcHumidityRatio(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcEnthalpy(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcSatPressure(ByVal a As Single) As Single
        Return 0
    End Function
    Private Function CalcWetBulb(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcDensity(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcSpecificVolume(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcConvectiveCoeff(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcRadiativeCoeff(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcOperativeTemp(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcClothingResistance(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcVaporResistance(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcEvapCapacity(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcRequiredEvap(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcSweatRate(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    ''' <summary>
    ''' Takes and returns Double, unlike its Single neighbours, so no narrowing happens on this
    ''' call.
    ''' </summary>
    Private Function CalcWBGT(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double) As Double
        Return 0
    End Function
    Private Function CalcMetabolicRate(ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Return 0
    End Function
    Private Function CalcCalorieRate(ByVal a As Single, ByVal b As Single, ByVal c As Single, ByVal d As Single) As Single
        Return 0
    End Function
    Private Function CalcWorkRestRatio(ByVal a As Single, ByVal b As Single, ByVal c As Single, ByVal d As Single) As Single
        Return 0
    End Function
    Private Function CalcHeatStorage(ByVal a As Single, ByVal b As Single, ByVal c As Single, ByVal d As Single) As Single
        Return 0
    End Function
    ''' <summary>
    ''' The fifth argument is optional and defaults to 0; the result is 0 either way.
    ''' </summary>
    Private Function CalcCoreTemp(ByVal a As Single, ByVal b As Single, ByVal c As Single, ByVal d As Single, Optional ByVal e As Single = 0) As Single
        Return 0
    End Function

#End Region
End Class
