' Exposes the shared simulation environment object gSimEnvironment to a property grid under the
' "Environment" category. The class holds no state of its own: every property getter reads from
' gSimEnvironment and every setter writes to it. Attributes on each property set its visibility,
' category, description and default value. Some setters check the input before storing it. After
' storing, some setters start a recalculation: the main form's environment values, the rock
' thermal properties, or the base barometric pressure, depending on which input changed.
Imports VentsimUI.GlobalizedPropertyGrid
Imports VentsimUnitSystem
Imports VentsimUtils
Imports VentsimDatabase

Namespace GlobalizedPropertyGrid
''' <summary>
''' The grid uses this converter for the object as a whole, and because the instance has no fields,
''' any two instances edit the same global data.
''' </summary>
<System.ComponentModel.TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimEnvironment
    Inherits GlobalizedObject

    ''' <summary>
    ''' Nothing to initialise, since every property goes straight to gSimEnvironment.
    ''' </summary>
    Public sub New()
    End Sub

    ''' <summary>
    ''' Browsable(False) hides this from the grid, but code can still set it, and each set triggers
    ''' the main form's environment recalculation.
    ''' </summary>
    <System.ComponentModel.Browsable(False),
     System.ComponentModel.DefaultValue(0.0),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("baseBarometrickPa")>
    Public Property baseBarometrickPa() As Double
        Get
            'No longer displayed
            Return gSimEnvironment.baseBarometrickPa
        End Get
        Set(ByVal Value As Double)
            gSimEnvironment.baseBarometrickPa = Value
            ' The recalculation runs after the assignment so that derived values are computed from
            ' the new pressure, not the old one.
            gFrmMain.CalculateEnvironmentValues()
        End Set
    End Property

    <System.ComponentModel.Browsable(False),
     System.ComponentModel.DefaultValue(0.0),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("elevationAboveSealevel")>
    Public Property elevationAboveSealevel() As Double
        Get
            ' No Longer Displayed
            Return gSimEnvironment.elevationAboveSealevel
        End Get
        Set(ByVal Value As Double)
            ' A negative elevation shows a message, and Exit Property skips both the store and the
            ' recalculation, so the old elevation remains in effect; zero is accepted.
            If Value < 0 Then
                cmnDB.message("Invalid Entry : Entry Expects Value >= 0", eMsgLevel.l1_Information, eMsgType.ModelAlt, True)
                Exit Property
            End If
            gSimEnvironment.elevationAboveSealevel = Value
            gFrmMain.CalculateEnvironmentValues()
        End Set
    End Property

#Region " Temperature, Pressure, Density and Altitude Manipulation "


    ''' <summary>
    ''' Delegates on every call with no caching, so the result reflects the current environment
    ''' state.
    ''' </summary>
    Public Function GetSurfaceDensity() As Single
        Return gSimEnvironment.GetSurfaceDensity()
    End Function


#End Region

    <System.ComponentModel.Browsable(True),
     System.ComponentModel.DefaultValue(0.0F),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("CurrentYear")>
    Public Property CurrentYear() As Single
        Get
            Return gSimEnvironment.currentYear
        End Get
        Set(ByVal Value As Single)
            ' The current year is read at each set, so the upper bound follows the system clock;
            ' it is held as a Single to compare with the Single input.
            Dim yr As Single = Date.Now.Year
            ' Example: 1800 shows the message and stores 1850; a year after the current one also
            ' stores 1850 rather than the upper bound; 1990 is stored as given, and fractional
            ' years in range are kept as entered.
            If Value < 1850 Then
                cmnDB.message("Invalid Entry : Entry Expects Year between 1850 to " & yr & ", Set At Standard 1850", eMsgLevel.l1_Information, eMsgType.ModelTemp, True)
                gSimEnvironment.currentYear = 1850
            ElseIf Value > Date.Now.Year Then
                cmnDB.message("Invalid Entry : Entry Expects Year between 1850 to " & yr & ", Set At Standard 1850", eMsgLevel.l1_Information, eMsgType.ModelTemp, True)
                gSimEnvironment.currentYear = 1850
            Else
                gSimEnvironment.currentYear = Value
            End If

            ' Runs on all three branches, including when 1850 was substituted, so derived values
            ' always match the stored year.
            gFrmMain.CalculateEnvironmentValues()
        End Set
    End Property

    <System.ComponentModel.Description("GeothermalGradientDefault"),
     System.ComponentModel.Browsable(True),
     System.ComponentModel.DefaultValue("20"),
     System.ComponentModel.Category("Environment")>
    Public Property GeothermalGradientDefault() As String
        Get
            ' The formula text passes through unchanged in both directions, with no check and no
            ' recalculation here.
            Return gSimEnvironment.GeothermalFormula
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.GeothermalFormula = Value
        End Set
    End Property

    Public Function getAirwayAge() As Single
        Return 0
    End Function

#Region " dev 7-1-2013 "

    <System.ComponentModel.DefaultValue("0"),
     System.ComponentModel.Browsable(True),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("AirwayAge")>
    Public Property AirwayAge() As String
        Get
            ' The age is kept as a string and stored without validation or recalculation.
            Return gSimEnvironment.Age_Airway
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.Age_Airway = Value
        End Set
    End Property

#End Region

    <System.ComponentModel.Browsable(True),
     System.ComponentModel.DefaultValue(0.1F),
     System.ComponentModel.Description("WetnessFractionDefault"),
     System.ComponentModel.Category("Environment")>
    Public Property WetnessFractionDefault() As Single
        Get
            ' The fraction is stored without a range check and triggers no recalculation.
            Return gSimEnvironment.WetFraction
        End Get
        Set(ByVal Value As Single)
            gSimEnvironment.WetFraction = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the conductivity, density and diffusivity setters, this setter stores its value
    ''' without calling UpdateThermalProperties.
    ''' </summary>
    <System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("RockSpecificHeat"),
      System.ComponentModel.DefaultValue("740.7407"),
     System.ComponentModel.Browsable(True)>
    Public Property RockSpecificHeat() As String
        Get
            Return gSimEnvironment.rockSpecificHeat
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.rockSpecificHeat = Value
        End Set
    End Property

    ''' <summary>
    ''' Shared by the rock conductivity, density and diffusivity setters, which call it after the
    ''' new input is assigned, so the recomputation sees the new value.
    ''' </summary>
    Private Sub UpdateThermalProperties()
        gSimEnvironment.CalculateThermalProperties()

    End Sub

    <System.ComponentModel.Description("RockThermalConductivity"),
     System.ComponentModel.DefaultValue("3"),
     System.ComponentModel.Browsable(True),
     System.ComponentModel.Category("Environment")>
    Public Property RockThermalConductivity() As String
        Get
            Return gSimEnvironment.rockThermalConductivity
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.rockThermalConductivity = Value
            UpdateThermalProperties()
        End Set
    End Property

    <System.ComponentModel.Category("Environment"),
    System.ComponentModel.Browsable(True),
     System.ComponentModel.DefaultValue("2700"),
     System.ComponentModel.Description("RockDensity")>
    Public Property RockDensity() As String
        Get
            Return gSimEnvironment.RockDensity
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.RockDensity = Value
            UpdateThermalProperties()
        End Set
    End Property

    <System.ComponentModel.Description("ThermalDiffusivityDefault"),
    System.ComponentModel.Browsable(True),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.DefaultValue("1.5E-06")>
    Public Property ThermalDiffusivityDefault() As String
        Get
            Return gSimEnvironment.ThermalDiffusivity
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.ThermalDiffusivity = Value
            UpdateThermalProperties()
        End Set
    End Property

    ''' <summary>
    ''' With no Browsable attribute, this property is shown in the grid like any other visible
    ''' property.
    ''' </summary>
    <System.ComponentModel.Category("Environment"),
     System.ComponentModel.DefaultValue("15"),
     System.ComponentModel.Description("SurfaceTempWetBulb")>
    Public Property SurfaceTempWetBulb() As String
        Get
            Return gSimEnvironment.surfaceTemp_WetBulb
        End Get
        Set(ByVal Value As String)
            ' The value is stored only when CheckNumericProperty accepts it for the wet-bulb
            ' variable type; otherwise the previous wet-bulb temperature stays in gSimEnvironment.
            If CheckNumericProperty(Value, 0, VariableType.WetBulbF) Then

                gSimEnvironment.surfaceTemp_WetBulb = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(True),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("SurfaceElevation_MineGrid"),
     System.ComponentModel.DefaultValue("0")>
    Public Property SurfaceElevation_MineGrid() As String
        Get
            Return gSimEnvironment.surfaceElevation_grid
        End Get
        Set(ByVal Value As String)
            ' The grid elevation is stored first, because the base barometric pressure recomputed
            ' on the next line is derived after it changes.
            gSimEnvironment.surfaceElevation_grid = Value
            gSimEnvironment.SetbaseBarometrickPa()
        End Set
    End Property

    <System.ComponentModel.Description("SurfaceElevation_HVACSystem"),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.Browsable(True),
     System.ComponentModel.DefaultValue("0")>
    Public Property SurfaceElevation_HVACSystem() As String
        Get
            Return gSimEnvironment.surfaceElevation_SystemRes
        End Get
        Set(ByVal Value As String)
            ' Stored without recomputing barometric pressure, unlike the mine grid elevation.
            gSimEnvironment.surfaceElevation_SystemRes = Value
        End Set
    End Property

    <System.ComponentModel.DefaultValue("20"),
     System.ComponentModel.Browsable(True),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("SurfaceRockTemp")>
    Public Property SurfaceRockTemp() As String
        Get
            Return gSimEnvironment.SurfaceRockTemp
        End Get
        Set(ByVal Value As String)
            ' Stored directly, with no check and no thermal recalculation.
            gSimEnvironment.SurfaceRockTemp = Value
        End Set
    End Property

    <System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("CompressibleAirDensity"),
     System.ComponentModel.DefaultValue("1.2")>
    Public Property CompressibleAirDensity() As String
        Get
            Return gSimEnvironment.CompressibleAirDensity
        End Get
        Set(ByVal Value As String)
            ' Both density properties pass their text straight to gSimEnvironment without
            ' validation.
            gSimEnvironment.CompressibleAirDensity = Value
        End Set
    End Property

    <System.ComponentModel.Category("Environment"),
     System.ComponentModel.DefaultValue("1.2"),
     System.ComponentModel.Description("StandardAirDensity")>
    Public Property StandardAirDensity() As String
        Get
            Return gSimEnvironment.StandardAirDensity
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.StandardAirDensity = Value
        End Set
    End Property

    <System.ComponentModel.Category("Environment"),
     System.ComponentModel.DefaultValue("20"),
     System.ComponentModel.Description("SurfaceTempDryBulb")>
    Public Property SurfaceTempDryBulb() As String
        Get
            Return gSimEnvironment.surfaceTemp_DryBulb
        End Get
        Set(ByVal Value As String)
            ' As with the wet bulb, a value rejected by CheckNumericProperty for the dry-bulb type
            ' leaves the stored temperature unchanged.
            If CheckNumericProperty(Value, 0, VariableType.DryBulbF) Then
                gSimEnvironment.surfaceTemp_DryBulb = Value

            End If
        End Set
    End Property

    <System.ComponentModel.Category("Environment"),
     System.ComponentModel.DefaultValue("39.7"),
     System.ComponentModel.Description("SurfaceRelativeHumidity")>
    Public Property SurfaceRelativeHumidity() As String
        Get
            Return gSimEnvironment.SurfaceRel_Humidity
        End Get
        Set(ByVal Value As String)
            ' Humidity is stored without a range check.
            gSimEnvironment.SurfaceRel_Humidity = Value
        End Set
    End Property

    Private Function RecalculateBarometricPressure() As Single
        gSimEnvironment.SetbaseBarometrickPa()
    End Function

    <System.ComponentModel.DefaultValue(True),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.Description("SurfaceTempAdjust"),
     System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter))>
    Public Property SurfaceTempAdjust() As Boolean
        Get
            ' A plain flag, read and written directly.
            Return gSimEnvironment.autoAdjust_SrfTemp
        End Get
        Set(ByVal Value As Boolean)
            gSimEnvironment.autoAdjust_SrfTemp = Value
        End Set
    End Property

    <System.ComponentModel.Category("Environment"),
     System.ComponentModel.DefaultValue("0"),
     System.ComponentModel.Description("SurfaceElevationSeaLevel")>
    Public Property SurfaceElevationSeaLevel() As String
        Get
            ' Reads the same field as the hidden elevationAboveSealevel property, so this visible
            ' property edits that value.
            Return gSimEnvironment.elevationAboveSealevel
        End Get
        Set(ByVal Value As String)
            ' Assigns through the Double property rather than the field, so the string is
            ' converted to Double and the negative check and recalculation apply; for example,
            ' "-5" shows the message and leaves the elevation unchanged.
            elevationAboveSealevel = Value
        End Set
    End Property

    <System.ComponentModel.Category("Environment"),
     System.ComponentModel.DefaultValue("0.0065"),
     System.ComponentModel.Description("SurfaceAtmosphericLapseRate")>
    Public Property SurfaceAtmosphericLapseRate() As String
        Get
            Return gSimEnvironment.LapseRate
        End Get
        Set(ByVal Value As String)
            ' The lapse rate is stored before SetbaseBarometrickPa runs, so the pressure
            ' recomputation uses the new rate.
            gSimEnvironment.LapseRate = Value
            gSimEnvironment.SetbaseBarometrickPa()
        End Set
    End Property

    <System.ComponentModel.Description("SurfacePressureBarometric"),
     System.ComponentModel.Category("Environment"),
     System.ComponentModel.DefaultValue("101.325")>
    Public Property SurfacePressureBarometric() As String
        Get
            Return gSimEnvironment.srfcAtmosphericPressure
        End Get
        Set(ByVal Value As String)
            ' Stored only when CheckNumericProperty accepts it as a barometric pressure; this
            ' setter does not itself call SetbaseBarometrickPa.
            If CheckNumericProperty(Value, 0, VariableType.BarometricAtmosphericPressure) Then
                gSimEnvironment.srfcAtmosphericPressure = Value
            End If

        End Set
    End Property

    Private Function UpdateBarometricPressure() As Single
        gSimEnvironment.SetbaseBarometrickPa()
    End Function

    <System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter)),
     System.ComponentModel.DefaultValue(False),
     System.ComponentModel.Description("RESETME")>
    Public Property RESETME() As Boolean
        Get
            ' Always reads False, so the grid never shows the reset as set and the property works
            ' as a one-shot trigger.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Choosing true calls RESET on the shared environment; false does nothing, and neither
            ' value is kept.
            If Value Then gSimEnvironment.RESET()
        End Set
    End Property

End Class
End Namespace
