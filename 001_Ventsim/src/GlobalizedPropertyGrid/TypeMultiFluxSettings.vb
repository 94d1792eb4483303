' Defines a MultiFlux settings object for display and editing in a PropertyGrid. It covers engine
' and licence paths, outside and subsurface intake conditions, a start and end time, convergence
' limits for heat, moisture and airflow, model flags, and subdivision options. Each public
' property carries a CategoryAttribute, which picks the grid section it appears in, and a
' DescriptionAttribute, which supplies the help-pane text. The engine and licence strings also
' carry an EditorAttribute. Every property outside the engine and licence region has a private
' field of the same name and type, with a leading underscore. ToStringV, FromString and
' ToCSVString sit beside the properties as a text-conversion surface.
Imports System.ComponentModel

Namespace GlobalizedPropertyGrid

''' <summary>
''' TypeConverterAttribute makes TypeDescriptor-based consumers such as PropertyGrid use
''' ConnectStringPropertiesConverter for the whole instance, so swapping the converter changes how
''' the object as a whole is presented and converted, not any single property.
''' </summary>
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class TypeMultiFluxSettings
    Inherits GlobalizedObject

    ''' <summary>
    ''' The sixteen ambient fields form a fixed grid: outside and subsurface, each with High and Low
    ''' intake variants of Temp, Baro, RH and Elevation. That is 2 × 2 × 4 = 16. Adding a quantity
    ''' means adding four fields and four matching properties across the two ambient regions.
    ''' </summary>
    Private _outside_HighIntakeTemp As Double
    Private _outside_LowIntakeTemp As Double
    Private _outside_HighIntakeBaro As Double
    Private _outside_LowIntakeBaro As Double
    Private _outside_HighIntakeRH As Double
    Private _outside_LowIntakeRH As Double
    Private _outside_HighIntakeElevation As Double
    Private _outside_LowIntakeElevation As Double
    Private _subsurface_HighIntakeTemp As Double
    Private _subsurface_LowIntakeTemp As Double
    Private _subsurface_HighIntakeBaro As Double
    Private _subsurface_LowIntakeBaro As Double
    Private _subsurface_HighIntakeRH As Double
    Private _subsurface_LowIntakeRH As Double
    Private _subsurface_HighIntakeElevation As Double
    Private _subsurface_LowIntakeElevation As Double
    ''' <summary>
    ''' Double-typed pair backing the time interval region; both are plain numbers with no unit
    ''' suffix in their names, unlike most convergence fields below.
    ''' </summary>
    Private _startTime As Double
    Private _endTime As Double
    ''' <summary>
    ''' Stored as Integer rather than Boolean, so it can hold more than two states even though its
    ''' name says flag.
    ''' </summary>
    Private _atkinsonFlag As Integer
    ''' <summary>
    ''' In the threshold fields the only unit marker is the name suffix, such as _W, _kg_s or
    ''' _Temp_C. Keep the suffix when renaming or adding a limit, because nothing else in the type
    ''' records the unit.
    ''' </summary>
    Private _heat_CFD_ErrorLimit_W As Double
    Private _moisture_ErrorLimit_kg_s As Double
    ''' <summary>
    ''' Loop limits such as this one are declared Double, so a grid edit can store a fractional
    ''' value; any caller needing a whole count has to round or truncate it.
    ''' </summary>
    Private _heat_LoopLimit As Double
    Private _moistureModelVapourCorrectionLoopRelax As Double
    Private _heat_ErrorLimit_latent_W As Double
    Private _heat_LoopLimit_latent As Double
    Private _heat_RelaxationFactor_latent As Double
    Private _heat_ErrorLimitCondensation As Double
    Private _heat_LoopLimitCondensation As Double
    Private _heat_CondensationFactor As Double
    Private _air_CFD_ErrorLimit_kg_s As Double
    Private _air_CFD_LoopLimit As Double
    Private _air_DefaultDensity As Double
    Private _air_convergence_BranchVsNetworkPressureFactor As Double
    Private _air_convergenceRelaxationFactorPreviousFlowRate As Double
    Private _moisture_CondensateRemoveLimit_kg_s As Double
    Private _moisture_Steam_RemovalLimit_kg_s As Double
    Private _heat_CFD_LoopLimit_Temp_C As Double
    Private _turbulent_FluctuationAllowance As Double
    Private _air_RelaxationFactor_OuterLoop As Double
    ''' <summary>
    ''' Separate from _moisture_Steam_RemovalLimit_kg_s above; each has its own property, so they
    ''' are two distinct settings and one cannot stand in for the other.
    ''' </summary>
    Private _moisture_Steam_RemovalLimit As Double
    Private _heat_CondensationLatentHeat_RelaxationFactor As Double
    Private _air_LoopLimit_OuterIteration As Double
    ''' <summary>
    ''' Fields starting with flag are not all Boolean. _flagTaskControl is Integer, while
    ''' _flagAutomaticLinerHeat, _flagAutomaticLinerMoisture and _flagGravityAcceleration are
    ''' Single. Check the declared type before treating one as true or false.
    ''' </summary>
    Private _flagLatentHeat As Boolean
    Private _flagPrehistoryEffect As Boolean
    Private _flagTaskControl As Integer
    Private _flagAutomaticLinerHeat As Single
    Private _flagAutomaticLinerMoisture As Single
    Private _flagForNtcfEvaluation As Boolean
    Private _flagUseInitialValues As Boolean
    Private _flagEnableNTCF As Boolean
    Private _flagEnableInnerIterateCFD As Boolean
    Private _flagEnableViscousDissipationHeat As Boolean
    Private _flagEnableCompressionHeat As Boolean
    ''' <summary>
    ''' These three Integer codes have no enum behind them, so the grid edits them as plain Int32
    ''' values and offers no list of permitted codes.
    ''' </summary>
    Private _ModelState_Steady1_Transient2 As Integer
    Private _SimType_Air1_Heat2_Moist3_Conc4 As Integer
    Private _Bernoulli_Branch_Recovery As Integer
    ''' <summary>
    ''' Four independent model switches, one per modelled quantity; this class applies no
    ''' cross-check between them and _SimType_Air1_Heat2_Moist3_Conc4.
    ''' </summary>
    Private _flagModelAir As Boolean
    Private _flagModelHeat As Boolean
    Private _flagModelMoisture As Boolean
    Private _flagModelContaminant As Boolean
    Private _flagRetainCSVFiles As Boolean
    Private _flagGravityAcceleration As Single
    ''' <summary>
    ''' Three SimulationOptions Booleans that the grid shows with a True/False drop-down through the
    ''' standard BooleanConverter.
    ''' </summary>
    Private _SplitAroundFans As Boolean
    Private _SetVentsimResults As Boolean
    Private _UseCSVFile As Boolean
    ''' <summary>
    ''' Integer identifier kept alongside the simulation options; it has no range check in this
    ''' class.
    ''' </summary>
    Private _JobID As Integer
    Private _strataRockModel As Integer
    ''' <summary>
    ''' The only two fields placed in the SimulationDynamic grid category; both are whole numbers.
    ''' </summary>
    Private _FineTimeStep As Integer
    Private _timeIntervalNumber As Integer
    ''' <summary>
    ''' Single rather than Double, so these modifiers hold about seven significant digits, fewer
    ''' than the Double thresholds above.
    ''' </summary>
    Private _modifierKFactor As Single
    Private _modifierFanRPM As Single
    ''' <summary>
    ''' Subdivision settings: four are Integer, but _nMax is Single, so it alone can take a
    ''' fractional value.
    ''' </summary>
    Private _subDivisionFlag As Integer
    Private _nFix As Integer
    Private _nfloat As Integer
    Private _nMax As Single
    Private _nForced As Integer

    ''' <summary>
    ''' Returns Nothing, so any caller that concatenates, splits or writes this result must allow
    ''' for a null string; ToCSVString below behaves the same way.
    ''' </summary>
    Public Function ToStringV() As String
        Return Nothing
    End Function

    ''' <summary>
    ''' The body never reads items, so an empty array, a Nothing array or an array of any length is
    ''' accepted without error and leaves the object as it was.
    ''' </summary>
    Public Sub FromString(items() As String)

    End Sub

    Public Function ToCSVString() As String
        Return Nothing
    End Function

#Region "MultiFlux Engine related"
    ''' <summary>
    ''' EditorAttribute makes the grid ask FileLocationEditor, registered as a UITypeEditor, for the
    ''' editing UI of this String instead of relying on plain text entry alone; CategoryAttribute
    ''' EngineLocation gives it a grid section of its own.
    ''' </summary>
    <DescriptionAttribute("MultiFluxEngineLocation"), CategoryAttribute("EngineLocation"),
   EditorAttribute(GetType(FileLocationEditor), GetType(System.Drawing.Design.UITypeEditor))>
    Public Property MultiFluxEngineLocation() As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' The four MultiFluxLicense properties share one grid section and the same FileLocationEditor
    ''' used for the engine location, so all four are edited through that editor's UI.
    ''' </summary>
    <DescriptionAttribute("LicenseUserName"), CategoryAttribute("MultiFluxLicense"),
  EditorAttribute(GetType(FileLocationEditor), GetType(System.Drawing.Design.UITypeEditor))>
    Public Property LicenseUserName() As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <DescriptionAttribute("LicenseEmail"), CategoryAttribute("MultiFluxLicense"),
  EditorAttribute(GetType(FileLocationEditor), GetType(System.Drawing.Design.UITypeEditor))>
    Public Property LicenseEmail() As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <DescriptionAttribute("LicenseFile"), CategoryAttribute("MultiFluxLicense"),
 EditorAttribute(GetType(FileLocationEditor), GetType(System.Drawing.Design.UITypeEditor))>
    Public Property LicenseFile() As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <DescriptionAttribute("LicenseActivateDLL"), CategoryAttribute("MultiFluxLicense"),
 EditorAttribute(GetType(FileLocationEditor), GetType(System.Drawing.Design.UITypeEditor))>
    Public Property LicenseActivateDLL() As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

#End Region

#Region "Ambient conditions defined"
    ''' <summary>
    ''' In these ambient properties each DescriptionAttribute repeats the property's own name, and
    ''' CategoryAttribute ConditionsOutside collects all eight High and Low outside values into one
    ''' grid section.
    ''' </summary>
    <DescriptionAttribute("outside_HighIntakeTemp"), CategoryAttribute("ConditionsOutside")>
    Public Property outside_HighIntakeTemp() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("outside_LowIntakeTemp"), CategoryAttribute("ConditionsOutside")>
    Public Property outside_LowIntakeTemp() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("outside_HighIntakeBaro"), CategoryAttribute("ConditionsOutside")>
    Public Property outside_HighIntakeBaro() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("outside_LowIntakeBaro"), CategoryAttribute("ConditionsOutside")>
    Public Property outside_LowIntakeBaro() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("outside_HighIntakeRH"), CategoryAttribute("ConditionsOutside")>
    Public Property outside_HighIntakeRH() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("outside_LowIntakeRH"), CategoryAttribute("ConditionsOutside")>
    Public Property outside_LowIntakeRH() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("outside_HighIntakeElevation"), CategoryAttribute("ConditionsOutside")>
    Public Property outside_HighIntakeElevation() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("outside_LowIntakeElevation"), CategoryAttribute("ConditionsOutside")>
    Public Property outside_LowIntakeElevation() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
#End Region

#Region "Subsurface Ambient conditions defined"
    ''' <summary>
    ''' Mirrors the outside region property for property under ConditionsSubsurface; keep the two
    ''' regions in step so each outside value has its subsurface counterpart.
    ''' </summary>
    <DescriptionAttribute("subsurface_HighIntakeTemp"), CategoryAttribute("ConditionsSubsurface")>
    Public Property subsurface_HighIntakeTemp() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("subsurface_LowIntakeTemp"), CategoryAttribute("ConditionsSubsurface")>
    Public Property subsurface_LowIntakeTemp() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("subsurface_HighIntakeBaro"), CategoryAttribute("ConditionsSubsurface")>
    Public Property subsurface_HighIntakeBaro() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("subsurface_LowIntakeBaro"), CategoryAttribute("ConditionsSubsurface")>
    Public Property subsurface_LowIntakeBaro() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("subsurface_HighIntakeRH"), CategoryAttribute("ConditionsSubsurface")>
    Public Property subsurface_HighIntakeRH() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("subsurface_LowIntakeRH"), CategoryAttribute("ConditionsSubsurface")>
    Public Property subsurface_LowIntakeRH() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("subsurface_HighIntakeElevation"), CategoryAttribute("ConditionsSubsurface")>
    Public Property subsurface_HighIntakeElevation() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("subsurface_LowIntakeElevation"), CategoryAttribute("ConditionsSubsurface")>
    Public Property subsurface_LowIntakeElevation() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
#End Region
#Region "Time Interval Start and End configuration"
    ''' <summary>
    ''' #Region blocks only fold source, and grid grouping comes solely from CategoryAttribute.
    ''' startTime and endTime therefore appear in the same SimulationOptions section as
    ''' atkinsonFlag, flagTaskControl, JobID, strataRockModel and the two modifiers, even though
    ''' those are declared in other regions.
    ''' </summary>
    <DescriptionAttribute("startTime"), CategoryAttribute("SimulationOptions")>
    Public Property startTime() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("startTime"), CategoryAttribute("SimulationOptions")>
    Public Property endTime() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
#End Region

#Region "Simulation Options"
    ''' <summary>
    ''' Exposed as an Integer, so the grid accepts any Int32 text here rather than offering a
    ''' True/False choice.
    ''' </summary>
    <DescriptionAttribute("atkinsonFlag"), CategoryAttribute("SimulationOptions")>
    Public Property atkinsonFlag() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

#End Region
#Region "Simumaltion thresholds"

    ''' <summary>
    ''' This region's properties split across two grid categories, SimulationHeat and
    ''' SimulationMoisture. In categorized view the grid orders sections and entries by name rather
    ''' than by their order in the source.
    ''' </summary>
    <DescriptionAttribute("heat_CFD_ErrorLimit_W"), CategoryAttribute("SimulationHeat")>
    Public Property heat_CFD_ErrorLimit_W() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    ''' <summary>
    ''' One of several moisture limits; the others, such as moisture_CondensateRemoveLimit_kg_s, are
    ''' declared in the CFD region but land in this same SimulationMoisture section.
    ''' </summary>
    <DescriptionAttribute("moisture_ErrorLimit_kg_s"), CategoryAttribute("SimulationMoisture")>
    Public Property moisture_ErrorLimit_kg_s() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("heat_LoopLimit"), CategoryAttribute("SimulationHeat")>
    Public Property heat_LoopLimit() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("moistureModelVapourCorrectionLoopRelax"), CategoryAttribute("SimulationMoisture")>
    Public Property moistureModelVapourCorrectionLoopRelax() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property


    <DescriptionAttribute("heat_ErrorLimit_latent_W"), CategoryAttribute("SimulationHeat")>
    Public Property heat_ErrorLimit_latent_W() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("heat_LoopLimit_latent"), CategoryAttribute("SimulationHeat")>
    Public Property heat_LoopLimit_latent() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("heat_RelaxationFactor_latent"), CategoryAttribute("SimulationHeat")>
    Public Property heat_RelaxationFactor_latent() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("heat_ErrorLimitCondensation"), CategoryAttribute("SimulationHeat")>
    Public Property heat_ErrorLimitCondensation() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("heat_LoopLimitCondensation"), CategoryAttribute("SimulationHeat")>
    Public Property heat_LoopLimitCondensation() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("heat_CondensationFactor"), CategoryAttribute("SimulationHeat")>
    Public Property heat_CondensationFactor() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

#End Region

#Region "Simulation CFD Thresholds"
    ''' <summary>
    ''' Despite the region name, this block also holds moisture and heat properties, such as
    ''' moisture_CondensateRemoveLimit_kg_s and heat_CFD_LoopLimit_Temp_C; each goes to the grid
    ''' section named by its own CategoryAttribute.
    ''' </summary>
    <DescriptionAttribute("air_CFD_ErrorLimit_kg_s"), CategoryAttribute("SimulationAirflow")>
    Public Property air_CFD_ErrorLimit_kg_s() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("air_CFD_LoopLimit"), CategoryAttribute("SimulationAirflow")>
    Public Property air_CFD_LoopLimit() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    ''' <summary>
    ''' A Double with no unit suffix in its name, unlike the _kg_s error limit beside it; the name
    ''' alone does not record its unit.
    ''' </summary>
    <DescriptionAttribute("air_DefaultDensity"), CategoryAttribute("SimulationAirflow")>
    Public Property air_DefaultDensity() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("air_convergence_BranchVsNetworkPressureFactor"), CategoryAttribute("SimulationAirflow")>
    Public Property air_convergence_BranchVsNetworkPressureFactor() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("air_convergenceRelaxationFactorPreviousFlowRate"), CategoryAttribute("SimulationAirflow")>
    Public Property air_convergenceRelaxationFactorPreviousFlowRate() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("moisture_CondensateRemoveLimit_kg_s"), CategoryAttribute("SimulationMoisture")>
    Public Property moisture_CondensateRemoveLimit_kg_s() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("moisture_Steam_RemovalLimit_kg_s"), CategoryAttribute("SimulationMoisture")>
    Public Property moisture_Steam_RemovalLimit_kg_s() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    ''' <summary>
    ''' Placed in SimulationHeat although declared among the airflow thresholds; the _Temp_C suffix
    ''' marks it as a temperature-based limit, unlike the _W limits in the same section.
    ''' </summary>
    <DescriptionAttribute("heat_CFD_LoopLimit_Temp_C"), CategoryAttribute("SimulationHeat")>
    Public Property heat_CFD_LoopLimit_Temp_C() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("turbulent_FluctuationAllowance"), CategoryAttribute("SimulationAirflow")>
    Public Property turbulent_FluctuationAllowance() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    <DescriptionAttribute("air_RelaxationFactor_OuterLoop"), CategoryAttribute("SimulationAirflow")>
    Public Property air_RelaxationFactor_OuterLoop() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    ''' <summary>
    ''' Kept alongside moisture_Steam_RemovalLimit_kg_s as a separate setting; changing one does not
    ''' touch the other.
    ''' </summary>
    <DescriptionAttribute("moisture_Steam_RemovalLimit"), CategoryAttribute("SimulationMoisture")>
    Public Property moisture_Steam_RemovalLimit() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    <DescriptionAttribute("subsurface_LowIntakeElevation"), CategoryAttribute("SimulationHeat")>
    Public Property heat_CondensationLatentHeat_RelaxationFactor() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property

    ''' <summary>
    ''' A Double loop limit in SimulationAirflow, separate from air_CFD_LoopLimit, which is also in
    ''' that section.
    ''' </summary>
    <DescriptionAttribute("air_LoopLimit_OuterIteration"), CategoryAttribute("SimulationAirflow")>
    Public Property air_LoopLimit_OuterIteration() As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
#End Region
#Region "Simulation Model Flags Set"
    ''' <summary>
    ''' Boolean model switches under the Flags category; the grid edits each through the standard
    ''' BooleanConverter as a True/False choice.
    ''' </summary>
    <DescriptionAttribute("flagLatentHeat"), CategoryAttribute("Flags")>
    Public Property flagLatentHeat() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagPrehistoryEffect"), CategoryAttribute("Flags")>
    Public Property flagPrehistoryEffect() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Although named as a flag, this is an Integer placed under SimulationOptions rather than
    ''' Flags, so it is edited as a number in a different grid section.
    ''' </summary>
    <DescriptionAttribute("flagTaskControl"), CategoryAttribute("SimulationOptions")>
    Public Property flagTaskControl() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' A Single under SimulationHeat; its moisture twin below sits under SimulationMoisture, so the
    ''' two appear in separate grid sections despite the shared naming.
    ''' </summary>
    <DescriptionAttribute("flagAutomaticLinerHeat"), CategoryAttribute("SimulationHeat")>
    Public Property flagAutomaticLinerHeat() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    <DescriptionAttribute("flagAutomaticLinerMoisture"), CategoryAttribute("SimulationMoisture")>
    Public Property flagAutomaticLinerMoisture() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    <DescriptionAttribute("flagForNtcfEvaluation"), CategoryAttribute("Flags")>
    Public Property flagForNtcfEvaluation() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagUseInitialValues"), CategoryAttribute("Flags")>
    Public Property flagUseInitialValues() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagEnableNTCF"), CategoryAttribute("Flags")>
    Public Property flagEnableNTCF() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagEnableInnerIterateCFD"), CategoryAttribute("Flags")>
    Public Property flagEnableInnerIterateCFD() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagEnableViscousDissipationHeat"), CategoryAttribute("Flags")>
    Public Property flagEnableViscousDissipationHeat() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagEnableCompressionHeat"), CategoryAttribute("Flags")>
    Public Property flagEnableCompressionHeat() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' One of three Integer code properties in Flags; the grid edits it as a plain Int32 with no
    ''' drop-down of allowed codes.
    ''' </summary>
    <DescriptionAttribute("ModelState_Steady1Transient2"), CategoryAttribute("Flags")>
    Public Property ModelState_Steady1_Transient2() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' Integer selector exposed beside the four Boolean flagModel properties; this class keeps no
    ''' rule linking its value to those switches.
    ''' </summary>
    <DescriptionAttribute("SimType_Air1_Heat2_Moist3_Conc4"), CategoryAttribute("Flags")>
    Public Property SimType_Air1_Heat2_Moist3_Conc4() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    <DescriptionAttribute("Bernoulli_Branch_Recovery"), CategoryAttribute("Flags")>
    Public Property Bernoulli_Branch_Recovery() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' flagModelAir, flagModelHeat, flagModelMoisture and flagModelContaminant are independent
    ''' Booleans, so any combination, including all False, can be entered in the grid.
    ''' </summary>
    <DescriptionAttribute("flagModelAir"), CategoryAttribute("Flags")>
    Public Property flagModelAir() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagModelHeat"), CategoryAttribute("Flags")>
    Public Property flagModelHeat() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagModelMoisture"), CategoryAttribute("Flags")>
    Public Property flagModelMoisture() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("flagModelContaminant"), CategoryAttribute("Flags")>
    Public Property flagModelContaminant() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Boolean under Flags; it and UseCSVFile are two separate settings in different grid sections,
    ''' with no link enforced between them.
    ''' </summary>
    <DescriptionAttribute("flagRetainCSVFiles"), CategoryAttribute("Flags")>
    Public Property flagRetainCSVFiles() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' A Single under SimulationOptions; a flag prefix does not imply a Boolean here, and the grid
    ''' edits it as a number.
    ''' </summary>
    <DescriptionAttribute("flagGravityAcceleration"), CategoryAttribute("SimulationOptions")>
    Public Property flagGravityAcceleration() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    <DescriptionAttribute("SplitAroundFans"), CategoryAttribute("SimulationOptions")>
    Public Property SplitAroundFans() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("SetVentsimResults"), CategoryAttribute("SimulationOptions")>
    Public Property SetVentsimResults() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <DescriptionAttribute("UseCSVFile"), CategoryAttribute("SimulationOptions")>
    Public Property UseCSVFile() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Integer edited as a plain number; this class applies no range or uniqueness check to it.
    ''' </summary>
    <DescriptionAttribute("JobID"), CategoryAttribute("SimulationOptions")>
    Public Property JobID() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    <DescriptionAttribute("strataRockModel"), CategoryAttribute("SimulationOptions")>
    Public Property strataRockModel() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property


    ''' <summary>
    ''' SimulationDynamic holds only this property and timeIntervalNumber, so they form their own
    ''' small grid section.
    ''' </summary>
    <DescriptionAttribute("FineTimeStep"), CategoryAttribute("SimulationDynamic")>
    Public Property FineTimeStep() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    <DescriptionAttribute("timeIntervalNumber"), CategoryAttribute("SimulationDynamic")>
    Public Property timeIntervalNumber() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property


    ''' <summary>
    ''' Single modifier under SimulationOptions; its value is limited to Single precision, about
    ''' seven significant digits.
    ''' </summary>
    <DescriptionAttribute("modifierKFactor"), CategoryAttribute("SimulationOptions")>
    Public Property modifierKFactor() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    <DescriptionAttribute("modifierFanRPM"), CategoryAttribute("SimulationOptions")>
    Public Property modifierFanRPM() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

#End Region
#Region "SubdivisionOptions"
    ''' <summary>
    ''' Integer under SubdivisionOptions; the grid edits it as a plain number rather than as a
    ''' True/False choice.
    ''' </summary>
    <DescriptionAttribute("subDivisionFlag"), CategoryAttribute("SubdivisionOptions")>
    Public Property subDivisionFlag() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' nFix, nfloat, nMax and nForced share the SubdivisionOptions section; each has a like-named
    ''' private field of the same type.
    ''' </summary>
    <DescriptionAttribute("nFix"), CategoryAttribute("SubdivisionOptions")>
    Public Property nFix() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    <DescriptionAttribute("nFix"), CategoryAttribute("SubdivisionOptions")>
    Public Property nfloat() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property
    ''' <summary>
    ''' The only Single in SubdivisionOptions, so it alone accepts a fractional value such as 2.5
    ''' where its siblings accept whole numbers only.
    ''' </summary>
    <DescriptionAttribute("nFix"), CategoryAttribute("SubdivisionOptions")>
    Public Property nMax() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    <DescriptionAttribute("nFix"), CategoryAttribute("SubdivisionOptions")>
    Public Property nForced() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property
#End Region
End Class
End Namespace
