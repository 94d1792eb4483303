' Three airway property pages, for heat, general info and radon, each implement IVPropertyPage
' against a DevExpress vertical property grid. Each page holds an AirwayProperties object, the
' grid control and a dictionary of expanded rows, and names its grid rows with its own enum.
' MarkNonIdenticalProperties rebuilds the grid: it takes the collection returned by
' GetPropertiesDefinition, clears the old rows, binds the collection and lets the grid create
' fresh rows. SavePropertiesToStages always forwards its list to a private SaveAirwaysToStages.
' The two derived classes replace only SetHiddenRows, so they share everything else with their
' base page.
#Region " Imports "

Imports VentsimObjects
Imports System.Windows.Forms
Imports NLog
Imports DevExpress.XtraVerticalGrid
Imports VentsimGraph
Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects.Presets
Imports VentsimData.PresetStore
Imports CyreVan
Imports ChasmLicensing
Imports System.Drawing
Imports Utils = QualaTro.Utils

#End Region


Partial Public Class SyncHeatPropertyPage
    Implements IVPropertyPage

#Region "Fields"

    ''' <summary>
    ''' Shared, so every heat page instance writes through one NLog logger, which NLog names after
    ''' this class.
    ''' </summary>
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

    Private _AirwayProperties As AirwayProperties

    Private _propertyGridControl As PropertyGridControl

    ''' <summary>
    ''' Keyed by row name as a string; the Boolean holds whether that row is expanded, which is the
    ''' shape the ExpandedRows property exposes to callers.
    ''' </summary>
    Private _ExpandedRows As Dictionary(Of String, Boolean)

    ''' <summary>
    ''' Identifies each heat grid row. The first four members are numbered explicitly, and the
    ''' members from Point_HeatSensible on take implicit values that continue from 3:
    ''' Point_HeatSensible is 4, Point_HeatLatent is 5, and so on through Fix_Humidity at 67.
    ''' </summary>
    Public Enum HeatPropertyPage
        HeatStatus = 0
        HeatPreSet = 1
        ActivityTrack = 2
        Help = 3
        ''' <summary>
        ''' Inserting a member here or below shifts the value of every later implicit member. Any
        ''' code that stores these numbers instead of the names would then read a different row.
        ''' </summary>
        Point_HeatSensible
        Point_HeatLatent
        Point_Refrigeration
        Point_Moisture
        Point_DieselEngine
        Point_ElectricVehicle
        Linear_HeatSensible
        Linear_HeatLatent
        Linear_Moisture
        Linear_Oxidisation
        Linear_DieselEngine
        Heater_Type
        Heater_AirTempD
        HeaterAirToAir_AvailablePairs
        HeaterAirToAir_Effectiveness
        HeaterFuelPreset
        HeaterPowerOutput
        HeaterAirToAir_Condensation
        HeaterMonthlyFuelConsumption
        HeaterMonthlyElectricEnergyConsumption
        HeaterMonthlyElectricEnergyCost
        Cooler_Type
        Cooler_FixRefrigerationCapacity
        Cooler_FixDischargeTemperature
        Cooler_MaximumCapacity
        Cooler_MinimumTemperature
        Cooler_CoolerOutput
        Cooler_WaterCoolant
        Cooler_WaterFOM
        Cooler_WaterInletT
        Cooler_WaterOutletT
        Cooler_WaterFlowRate
        Cooler_Cost
        Cooler_COP
        Cooler_DutyCycleFactor
        Cooler_CostOutPut
        FuelBurn_PreSet
        FuelBurn_Point
        FuelBurn_Linear
        RockType_Preset
        RockType_Conductivity
        RockType_Diffusivity
        RockType_SpecificHeat
        RockType_RockDensity
        AdvanceRate_SetBy
        AdvanceRate_MetresPerMonth
        AdvanceRate_TonnesPerMonth
        AdvanceRate_ProductionType
        RockSurface_AirTempW
        RockSurface_AirTempD
        RockSurface_FixThreshold
        RockSurface_WetnessFractionPreSet
        RockSurface_WetnessFraction
        Age_Option
        RockSurface_AgeEntry
        DateMined_Entry
        RockSurface_AgeExit
        DateMined_Exit
        RockSurface_VRTTemperature1
        RockSurface_VRTTemperature2
        RockSurface_ExposedSurface1
        RockSurface_ExposedSurface2
        Fix_DBTemperature
        Fix_Humidity
        'These are for activity tracking
        ActivityTrack1 = 100
        ''' <summary>
        ''' The tracking block starts at the explicit value 100, so the implicit run ending at 67
        ''' has room for 32 more members. A 33rd member added after Fix_Humidity would take 100 and
        ''' share ActivityTrack1's value, which VB allows without any error.
        ''' </summary>
        ActivityTrack50 = 150
    End Enum

    ''' <summary>
    ''' Two separate lists of row identifiers, one for each set of hidden rows. Because they are
    ''' typed by HeatPropertyPage, they can hold only members of the heat enum above.
    ''' </summary>
    Private _HideRows As List(Of HeatPropertyPage)
    Private _HideRowsHVAC As List(Of HeatPropertyPage)

#End Region


#Region "Public Properties"

    Public Property AirwayProperties As AirwayProperties Implements IVPropertyPage.AirwayProperties
        Get
            Return Nothing
        End Get
        Set(value As AirwayProperties)
        End Set
    End Property

    Public Property PropertyGridControl As PropertyGridControl Implements IVPropertyPage.PropertyGridControl
        Get
            Return Nothing
        End Get
        Set(value As PropertyGridControl)
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Returns the collection that MarkNonIdenticalProperties binds to the grid, so its contents
    ''' decide which rows appear after each rebuild.
    ''' </summary>
    Public Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection Implements IVPropertyPage.GetPropertiesDefinition
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes the collection ByRef, so the callee could replace the caller's reference rather than
    ''' only change its rows.
    ''' </summary>
    Private Sub SetExpandedRows(ByRef properties As PropertyGridAirwayPropertyCollection)
    End Sub

    Private Sub LoadProperties(ByRef allProperties As AirwayProperties) Implements IVPropertyPage.LoadProperties
    End Sub

    Private Sub ShowRows(ByVal properties As PropertyGridAirwayPropertyCollection, ByVal show As Boolean)
    End Sub

    Private Function GetAirwayIdentifier(ByVal airway As Airway) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Shared, so it can turn an age value into a mined date without a page instance.
    ''' GetAgeFromMinedDate further down does the reverse.
    ''' </summary>
    Public Shared Function GetMinedDate(age As Single) As Date
        Return Nothing
    End Function

    Public Sub RefreshProperties() Implements IVPropertyPage.RefreshProperties
    End Sub


    ''' <summary>
    ''' When called without an argument, presetType defaults to PresetType.None.
    ''' </summary>
    Public Sub UpdatePresetCollections(Optional ByVal presetType As VentsimObjects.Presets.PresetType = VentsimObjects.Presets.PresetType.None)
    End Sub


    ''' <summary>
    ''' Indicates which rows were expanded.
    ''' </summary>
    Public Property ExpandedRows As Dictionary(Of String, Boolean) Implements IVPropertyPage.ExpandedRows
        Get
            Return Nothing
        End Get
        Set(value As Dictionary(Of String, Boolean))
        End Set
    End Property


    ''' <summary>
    ''' Overridable so that SyncHeatPropertyPageHVAC can supply its own set of hidden rows while
    ''' reusing the rest of this page.
    ''' </summary>
    Public Overridable Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows
    End Sub

    ''' <summary>
    ''' Gets the values from the property grid into the airways and the Airway Properties object
    ''' </summary>
    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties
    End Sub

    ''' <summary>
    ''' Passes the same list reference on ByRef, so any reassignment made by the private method
    ''' reaches this method's caller.
    ''' </summary>
    Public Sub SavePropertiesToStages(ByRef airways As System.Collections.Generic.List(Of Airway))
        SaveAirwaysToStages(airways)
    End Sub

    Private Sub SaveAirwaysToStages(ByRef airways As List(Of Airway))
    End Sub

    ''' <summary>
    ''' The airway and allProperties parameters are not read here. The rebuild depends only on what
    ''' GetPropertiesDefinition returns.
    ''' </summary>
    Public Sub MarkNonIdenticalProperties(ByRef airway As Airway, ByRef allProperties As AirwayProperties)

        Dim pd As PropertyGridAirwayPropertyCollection = GetPropertiesDefinition()

        ' The old rows are cleared before the new object is bound, so rows left from an earlier
        ' definition cannot remain next to the new ones.
        PropertyGridControl.Rows.Clear()
        PropertyGridControl.SelectedObject = pd
        ' Binding alone does not create rows; RetrieveFields generates one row for each property
        ' of the selected object, so it must come after SelectedObject is set.
        PropertyGridControl.RetrieveFields()

    End Sub

    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)
    End Sub

    Private Sub SetRestrictiveRows(ByVal properties As PropertyGridAirwayPropertyCollection)
    End Sub

#Region "Radio Group Properties handlers"

#Region "Coolers"

    ''' <summary>
    ''' The coolerType parameter is the radio-group choice from QualaTro.TypeCooler that determines
    ''' which cooler rows this method considers.
    ''' </summary>
    Private Sub ShowCoolerRows(ByVal properties As PropertyGridAirwayPropertyCollection, ByVal coolerType As QualaTro.TypeCooler)
    End Sub

#End Region

    Private Sub ShowHeaterRows(ByVal properties As PropertyGridAirwayPropertyCollection, ByVal heaterType As QualaTro.TypeHeater)
    End Sub

    Private Sub ShowAdvanceRateRows(ByVal properties As PropertyGridAirwayPropertyCollection, ByVal setBy As QualaTro.AdvanceRateSetBy)
    End Sub

    Private Sub ShowAgeRows(ByVal properties As PropertyGridAirwayPropertyCollection, ByVal ageOption As AgeOptionType)
    End Sub

#End Region

    Private Function GetAgeFromMinedDate(ByVal minedDate As Date) As Single
        Return 0
    End Function

End Class

''' <summary>
''' The HVAC variant of the heat page. Only the row-hiding step differs from the base class.
''' </summary>
Public Class SyncHeatPropertyPageHVAC
    Inherits SyncHeatPropertyPage

    ''' <summary>
    ''' Replaces the base SetHiddenRows, so the base version runs only if this override calls
    ''' MyBase.SetHiddenRows.
    ''' </summary>
    Public Overrides Sub SetHiddenRows()
    End Sub
End Class

''' <summary>
''' The general info page. It has the same grid-rebuild and stage-saving flow as the heat page but
''' uses its own row enum.
''' </summary>
Public Class SyncInfoPropertyPage
    Implements IVPropertyPage

#Region "Fields"

    Private _AirwayProperties As AirwayProperties

    Private _propertyGridControl As PropertyGridControl

    Private _ExpandedRows As Dictionary(Of String, Boolean)

    ''' <summary>
    ''' Every member has an explicit value and together they run from 0 to 61 without gaps. A new
    ''' member needs its own explicit value, such as 62 after FogheatFog, so that it does not
    ''' duplicate an existing number.
    ''' </summary>
    Public Enum InfoPropertyPage

        EntryX = 0
        EntryY = 1
        EntryZ = 2
        EntryZRelativeToSeaLevel = 3
        ExitX = 4
        ExitY = 5
        ExitZ = 6
        ExitZRelativeToSeaLevel = 7

        PressureChange = 8
        Elevation = 9
        WetBulb = 10
        DryBulb = 11
        RH_Moisture = 12
        VRTCalculated = 13

        SensibleHeat = 14
        LatentHeat = 15

        ' Info
        IndexNumber = 16
        Names = 17
        CoordEntry = 18
        CoordExit = 19
        Dimensions = 20
        Layers = 21
        Resistance = 22
        Friction = 23
        AirQuantity = 24
        AirVelocity = 25
        AirMassFlow = 26
        CompressibleAirFlow = 27
        CompressibleAirDensity = 28

        RelativePressure = 29
        PressureRelativeStatic = 30
        VelocityPressure = 31
        BaroPressures = 32

        PressureChangeTotalChange = 33
        PressureLossWallFrictionLoss = 34
        PressureLossShockLoss = 35
        PressureLossNaturalVentilation = 36
        PressureLossRegulatorPressure = 37
        PressureLossFilterLoss = 38
        PressureLossSUMofLosses = 39

        FanCompressibleInletAirFlow = 40
        FanCompressibleOutletAirFlow = 41
        FanAirFlow = 42
        NormalFanPressureBoostStatic = 43
        NormalFanPowerPowerMotor = 44
        NormalFanAnnualCostFixCost = 45
        FixPressurePressureBoost = 46
        FixPressurePowerEstimate = 47
        FixPressureAnnualCostFixCost = 48
        FixQPressureBoost = 49
        FixQFixFlowPower = 50
        FixQFixFlowrAnnualCostFixCost = 51
        FixQResistance = 52

        TemperaturesheatWBDB = 53
        TemperaturesSigmaHeat = 54
        TemperatureHeataddition = 55
        TemperatureHeatadditiontotal = 56
        TemperatureManualaddition = 57
        TemperatureContainedEnergy = 58
        TemperatureRelativeHumidity = 59
        TemperatureCondenseheatCondensed = 60
        FogheatFog = 61

    End Enum

#End Region


#Region "Public Properties"

    Public Property AirwayProperties As AirwayProperties Implements IVPropertyPage.AirwayProperties
        Get
            Return Nothing
        End Get
        Set(value As AirwayProperties)
        End Set
    End Property

    Public Property PropertyGridControl As PropertyGridControl Implements IVPropertyPage.PropertyGridControl
        Get
            Return Nothing
        End Get
        Set(value As PropertyGridControl)
        End Set
    End Property

#End Region

    Public Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection Implements IVPropertyPage.GetPropertiesDefinition
        Return Nothing
    End Function

    Private Sub LoadProperties(ByRef allProperties As AirwayProperties) Implements IVPropertyPage.LoadProperties
    End Sub


    Public Sub RefreshProperties() Implements IVPropertyPage.RefreshProperties
    End Sub


    ''' <summary>
    ''' A public entry point kept separate from RefreshProperties, which is the IVPropertyPage
    ''' member.
    ''' </summary>
    Public Sub DoRefreshProperties()
    End Sub


    ''' <summary>
    ''' Indicates which rows were expanded.
    ''' </summary>
    Public Property ExpandedRows As Dictionary(Of String, Boolean) Implements IVPropertyPage.ExpandedRows
        Get
            Return Nothing
        End Get
        Set(value As Dictionary(Of String, Boolean))
        End Set
    End Property


    Public Overridable Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows
    End Sub

    ''' <summary>
    ''' Gets the values from the property grid into the airways and the Airway Properties object
    ''' </summary>
    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties
    End Sub


    ''' <summary>
    ''' Forwards the airways list ByRef to the private stage-saving method, the same pattern the
    ''' heat page uses.
    ''' </summary>
    Public Sub SavePropertiesToStages(ByRef airways As System.Collections.Generic.List(Of Airway))

        SaveAirwaysToStages(airways)

    End Sub

    Private Sub SaveAirwaysToStages(ByRef airways As List(Of Airway))
    End Sub

    ''' <summary>
    ''' Rebuilds the grid in the same order as the heat page: it gets the definition, clears the
    ''' rows, binds the collection, then retrieves the fields.
    ''' </summary>
    Public Sub MarkNonIdenticalProperties(ByRef airway As Airway, ByRef allProperties As AirwayProperties)

        Dim pd As PropertyGridAirwayPropertyCollection = GetPropertiesDefinition()

        PropertyGridControl.Rows.Clear()
        PropertyGridControl.SelectedObject = pd
        PropertyGridControl.RetrieveFields()

    End Sub

    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)

    End Sub

    Public Sub UpdatePresetCollections(Optional ByVal presetType As VentsimObjects.Presets.PresetType = VentsimObjects.Presets.PresetType.None)

    End Sub
End Class

''' <summary>
''' The fire-and-safety variant of the info page. It differs only in which rows it hides.
''' </summary>
Public Class SyncInfoFireAndSafetyPropertyPage
    Inherits SyncInfoPropertyPage

    ''' <summary>
    ''' Can override here because the base class declares SetHiddenRows as Overridable.
    ''' </summary>
    Public Overrides Sub SetHiddenRows()
    End Sub

End Class

''' <summary>
''' The radon page. It has no logger field and no derived class.
''' </summary>
Public Class SyncRadonPropertyPage
    Implements IVPropertyPage

#Region "Fields"

    ''' <summary>
    ''' Help is explicitly 5, so the two implicit simulated members that follow take 6 and 7.
    ''' </summary>
    Public Enum RadonPropertyPage
        RadonStatus = 0
        Exhalation = 1
        Addition = 2
        FixedConcentration = 3
        FixedProgeny = 4
        Help = 5

        Simulated_Concentration
        Simulated_ProgenyConcentration

    End Enum

    Private _AirwayProperties As AirwayProperties

    Private _propertyGridControl As PropertyGridControl

    Private _ExpandedRows As Dictionary(Of String, Boolean)

#End Region

#Region "Public Properties"

    Public Property AirwayProperties As AirwayProperties Implements IVPropertyPage.AirwayProperties
        Get
            Return Nothing
        End Get
        Set(value As AirwayProperties)
        End Set
    End Property

    Public Property PropertyGridControl As PropertyGridControl Implements IVPropertyPage.PropertyGridControl
        Get
            Return Nothing
        End Get
        Set(value As PropertyGridControl)
        End Set
    End Property

#End Region

    Public Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection Implements IVPropertyPage.GetPropertiesDefinition
        Return Nothing
    End Function

    Private Sub LoadProperties(ByRef allProperties As AirwayProperties) Implements IVPropertyPage.LoadProperties
    End Sub


    Public Sub RefreshProperties() Implements IVPropertyPage.RefreshProperties

    End Sub


    ''' <summary>
    ''' Indicates which rows were expanded.
    ''' </summary>
    Public Property ExpandedRows As Dictionary(Of String, Boolean) Implements IVPropertyPage.ExpandedRows
        Get
            Return Nothing
        End Get
        Set(value As Dictionary(Of String, Boolean))
        End Set
    End Property


    ''' <summary>
    ''' Not Overridable, unlike the heat and info pages, so a derived radon page could only hide
    ''' this method with Shadows and could not override it.
    ''' </summary>
    Public Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows
    End Sub

    ''' <summary>
    ''' Gets the values from the property grid into the airways and the Airway Properties object
    ''' </summary>
    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties
    End Sub


    Public Sub SavePropertiesToStages(ByRef airways As System.Collections.Generic.List(Of Airway))

        SaveAirwaysToStages(airways)

    End Sub

    Private Sub SaveAirwaysToStages(ByRef airways As List(Of Airway))
    End Sub


    ''' <summary>
    ''' Rebuilds the grid from GetPropertiesDefinition like the other two pages, and as there, the
    ''' airway and allProperties parameters are not read.
    ''' </summary>
    Public Sub MarkNonIdenticalProperties(ByRef airway As Airway, ByRef allProperties As AirwayProperties)

        Dim pd As PropertyGridAirwayPropertyCollection = GetPropertiesDefinition()

        ' Clearing first stops rows from the previous collection from surviving once the new one
        ' is bound and RetrieveFields runs.
        PropertyGridControl.Rows.Clear()
        PropertyGridControl.SelectedObject = pd
        PropertyGridControl.RetrieveFields()

    End Sub

    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)

    End Sub

    Public Sub UpdatePresetCollections(Optional ByVal presetType As VentsimObjects.Presets.PresetType = VentsimObjects.Presets.PresetType.None)

    End Sub

End Class
