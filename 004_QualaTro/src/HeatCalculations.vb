''' <summary>
''' Ra/Rv = 287.04/461.5 ≈ 0.622, the factor usually applied to vapour pressure to get moisture
''' content.
''' </summary>
Public Class HeatCalculations
    ''' <summary>Gas Constant: air [J/(kg・K)]</summary>
    Public Const Ra As Double = 287.04

    ''' <summary>Gas Constant: water vapor [J/(kg・K)]</summary>
    Public Const Rv As Double = 461.5

    ''' <summary>
    ''' Calculate the WetBulb Temperature
    ''' </summary>
    Public Function calcWetBulb(pressure As Double, sigmaheat As Double) As Double

    End Function
    Public Function calcWetBulb(pressure As Double, dryBulb As Double, targetRH As Double) As Double

    End Function

    ''' <summary>
    ''' Calculates specific enthalpy of air
    ''' </summary>
    ''' <param name="pressure">Atmospheric Pressure</param>
    ''' <param name="wetbulb">Wet Bulb temperature [deg C]</param>
    ''' <returns>sigmaheat Specific enthaply of air</returns>
    Public Function sigmaHeat(pressure As Double, wetbulb As Double) As Double

    End Function

    Public Function eSwb(wetbulb As Double) As Double

    End Function

    Public Function eSdb(drybulb As Double) As Double

    End Function
    Public Function coefFactor(pressure As Double, drybulb As Double) As Double

    End Function
    ''' <summary>
    ''' The eSwb parameter hides the eSwb function inside this body, so the name means the passed
    ''' value.
    ''' </summary>
    Public Function Xs(pressure As Double, eSwb As Double) As Double

    End Function


    Public Function Lw(wetbulb As Double) As Double

    End Function

    Public Function GetCalcDiffusivity(pr As Double, cr As Double, kr As Double) As Double

    End Function

    Public Function GetCalcDensity(alpha As Double, cr As Double, kr As Double) As Double
    End Function

    ''' <summary>
    ''' Friend limits calls to this assembly.
    ''' </summary>
    Friend Function CalcHelper(value As Double) As Double

    End Function
End Class
