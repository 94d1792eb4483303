''' <summary>
''' The surface climate, rock and gas settings of the model that the environment and gas settings
''' pages show and change (through gSimEnvironment).
''' </summary>
<Serializable()>
Public Class TypeSimEnvironment

    ''' <summary>
    ''' Barometric pressure at the surface in kPa, from the elevation above sea level and the lapse
    ''' rate (SetbaseBarometrickPa).
    ''' </summary>
    Public baseBarometrickPa As Double
    ''' <summary>
    ''' Surface elevation above sea level in m.
    ''' </summary>
    Public elevationAboveSealevel As Double
    Public currentYear As Single
    Public GeothermalFormula As Single
    Public Age_Airway As Single
    Public WetFraction As Single
    ''' <summary>
    ''' Rock specific heat in J/kg/K, derived from conductivity, density and diffusivity.
    ''' </summary>
    Public rockSpecificHeat As Single
    ''' <summary>
    ''' Rock thermal conductivity in W/m/K.
    ''' </summary>
    Public rockThermalConductivity As Single
    ''' <summary>
    ''' Rock density in kg/m3.
    ''' </summary>
    Public RockDensity As Single
    ''' <summary>
    ''' Rock thermal diffusivity in m2/s.
    ''' </summary>
    Public ThermalDiffusivity As Double
    Public surfaceTemp_WetBulb As Single
    Public surfaceTemp_DryBulb As Single
    Public SurfaceRel_Humidity As Single
    Public surfaceElevation_grid As Single
    Public surfaceElevation_SystemRes As Single
    Public SurfaceRockTemp As Single
    Public CompressibleAirDensity As Single
    Public StandardAirDensity As Single
    Public autoAdjust_SrfTemp As Boolean
    ''' <summary>
    ''' Atmospheric lapse rate in K/m.
    ''' </summary>
    Public LapseRate As Single
    ''' <summary>
    ''' Surface barometric pressure in kPa.
    ''' </summary>
    Public srfcAtmosphericPressure As Single

    Public gasDensities As Boolean
    Public gasDiffusion As Single
    Public gasDryAirBalance As Boolean
    Public CustomisableGasNameSIL As String
    Public CustomisableGasNameHCN As String

    Public Sub New()
        RESET()
    End Sub

    ''' <summary>
    ''' Puts every value back to its standard: sea level surface at 20 C dry bulb, hard rock, 1.2 kg/m3
    ''' standard air.
    ''' </summary>
    Public Sub RESET()
        elevationAboveSealevel = 0
        currentYear = Date.Now.Year
        GeothermalFormula = 20
        Age_Airway = 0
        WetFraction = 0.1
        rockThermalConductivity = 3
        RockDensity = 2700
        ThermalDiffusivity = 0.0000015
        surfaceTemp_WetBulb = 15
        surfaceTemp_DryBulb = 20
        SurfaceRel_Humidity = 39.7
        surfaceElevation_grid = 0
        surfaceElevation_SystemRes = 0
        SurfaceRockTemp = 20
        CompressibleAirDensity = 1.2
        StandardAirDensity = 1.2
        autoAdjust_SrfTemp = True
        LapseRate = 0.0065
        gasDensities = False
        gasDiffusion = 0
        gasDryAirBalance = True
        CustomisableGasNameSIL = ""
        CustomisableGasNameHCN = ""
        CalculateThermalProperties()
        SetbaseBarometrickPa()
    End Sub

    ''' <summary>
    ''' Surface barometric pressure of the standard atmosphere at elevationAboveSealevel, with the
    ''' lapse rate LapseRate from 288.15 K and 101.325 kPa at sea level.
    ''' </summary>
    Public Sub SetbaseBarometrickPa()
        Const seaLevelkPa As Double = 101.325
        Const seaLevelK As Double = 288.15
        ' g * M / R for dry air, in K/m
        Const gMOverR As Double = 9.80665 * 0.0289644 / 8.31446
        If LapseRate = 0 Then
            baseBarometrickPa = seaLevelkPa * Math.Exp(-gMOverR * elevationAboveSealevel / seaLevelK)
        Else
            baseBarometrickPa = seaLevelkPa * Math.Pow(1 - LapseRate * elevationAboveSealevel / seaLevelK, gMOverR / LapseRate)
        End If
        srfcAtmosphericPressure = CSng(baseBarometrickPa)
    End Sub

    ''' <summary>
    ''' Specific heat from the other three rock values: c = k / (density * diffusivity).
    ''' </summary>
    Public Sub CalculateThermalProperties()
        If RockDensity <> 0 AndAlso ThermalDiffusivity <> 0 Then
            rockSpecificHeat = CSng(rockThermalConductivity / (RockDensity * ThermalDiffusivity))
        End If
    End Sub

    ''' <summary>
    ''' Dry air density at the surface in kg/m3 from the surface pressure and dry bulb (ideal gas,
    ''' 287.058 J/kg/K).
    ''' </summary>
    Public Function GetSurfaceDensity() As Single
        Return CSng(srfcAtmosphericPressure * 1000 / (287.058 * (surfaceTemp_DryBulb + 273.15)))
    End Function

End Class
