' Defines a settings object shaped for a Windows Forms PropertyGrid: each public property carries
' a CategoryAttribute that groups it in the grid and a DescriptionAttribute string, and five
' string properties also name a file-name UITypeEditor. The class inherits GlobalizedObject and is
' tied to ConnectStringPropertiesConverter at type level, so how the grid expands and labels an
' instance depends on those types as well as on the attributes here. A region of private fields
' receives initial values at construction. Every property getter returns a fixed literal (Nothing,
' 0 or True) and every setter body is empty, so a value entered in the grid is not kept and the
' grid shows the literal again when it re-reads the property. FromString, ToStringV and
' ToCSVString likewise read no input and build no output.
Imports System.ComponentModel

Namespace GlobalizedPropertyGrid

''' <summary>
''' The class-level TypeConverter attribute makes System.ComponentModel, and so the PropertyGrid,
''' use ConnectStringPropertiesConverter for any conversion or property listing of an instance of
''' this type. Whether the grid shows the object as expandable, and in what order its properties
''' appear, is decided there and not in this class.
''' </summary>
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class TypeMultiFluxSettings
    Inherits GlobalizedObject

#Region "Multi Flux Settings"
    ''' <summary>
    ''' Field initializers run once per instance, before any constructor body. The outside_ and
    ''' subsurface_ groups each pair a High and a Low field for the same four quantities. No
    ''' property in this class reads or writes these fields, so their values are reachable only by
    ''' reflection or by code inside the class.
    ''' </summary>
    Private _outside_HighIntakeTemp As Double = 2
    Private _outside_LowIntakeTemp As Double = 0
    Private _outside_HighIntakeBaro As Double = 10
    ''' <summary>
    ''' As a Double this keeps the literal essentially as written; the same value appears in several
    ''' fields below, including two Single fields where it narrows to 0.5.
    ''' </summary>
    Private _outside_LowIntakeBaro As Double = 0.5000000001164153
    Private _outside_HighIntakeRH As Double = 20
    Private _outside_LowIntakeRH As Double = 293.14999999999998
    Private _outside_HighIntakeElevation As Double = 0
    Private _outside_LowIntakeElevation As Double = 0.5000000001164153
    ''' <summary>
    ''' 0.15000000596046448 is the Single value nearest 0.15 widened back to Double, so the field
    ''' holds that value and not the Double nearest 0.15. The same holds wherever this literal
    ''' reappears.
    ''' </summary>
    Private _subsurface_HighIntakeTemp As Double = 0.15000000596046448
    Private _subsurface_LowIntakeTemp As Double = 93325
    Private _subsurface_HighIntakeBaro As Double = 10000
    Private _subsurface_LowIntakeBaro As Double = 101325
    Private _subsurface_HighIntakeRH As Double = 0.5000000001164153
    Private _subsurface_LowIntakeRH As Double = 0.5000000001164153
    Private _subsurface_HighIntakeElevation As Double = 293.14999999999998
    Private _subsurface_LowIntakeElevation As Double = 0.15000000596046448
    Private _startTime As Double = 0
    Private _endTime As Double = 0.5
    ''' <summary>
    ''' An Integer flag initialised to 1, whereas the atkinsonFlag property getter returns 0.
    ''' </summary>
    Private _atkinsonFlag As Integer = 1
    Private _heat_CFD_ErrorLimit_W As Double = 0
    Private _moisture_ErrorLimit_kg_s As Double = 293.14999999999998
    Private _heat_LoopLimit As Double = 0
    Private _moistureModelVapourCorrectionLoopRelax As Double = 0.5000000001164153
    Private _heat_ErrorLimit_latent_W As Double = 20
    Private _heat_LoopLimit_latent As Double = 0.15000000596046448
    Private _heat_RelaxationFactor_latent As Double = 0
    Private _heat_ErrorLimitCondensation As Double = 1.5
    Private _heat_LoopLimitCondensation As Double = 529.77002000000005
    Private _heat_CondensationFactor As Double = 1
    ''' <summary>
    ''' 0.00019999999494757503 is the Single nearest 0.0002, widened to Double, so a comparison of
    ''' this field against a Double 0.0002 would not be equal.
    ''' </summary>
    Private _air_CFD_ErrorLimit_kg_s As Double = 0.00019999999494757503
    Private _air_CFD_LoopLimit As Double = 0
    Private _air_DefaultDensity As Double = 0
    ''' <summary>
    ''' Likewise the Single nearest 0.2 widened to Double; a Double 0.2 differs from it in about the
    ''' ninth significant digit.
    ''' </summary>
    Private _air_convergence_BranchVsNetworkPressureFactor As Double = 0.20000000298023224
    Private _air_convergenceRelaxationFactorPreviousFlowRate As Double = 25
    Private _moisture_CondensateRemoveLimit_kg_s As Double = 1
    Private _moisture_Steam_RemovalLimit_kg_s As Double = 1
    Private _heat_CFD_LoopLimit_Temp_C As Double = 101325
    Private _turbulent_FluctuationAllowance As Double = 293.14999999999998
    Private _air_RelaxationFactor_OuterLoop As Double = 1.5
    Private _moisture_Steam_RemovalLimit As Double = 0.5
    Private _heat_CondensationLatentHeat_RelaxationFactor As Double = 0.5
    Private _air_LoopLimit_OuterIteration As Double = 1.5
    ''' <summary>
    ''' Assigning the Integer 1 to a Boolean converts it under Visual Basic rules: any nonzero value
    ''' becomes True and 0 becomes False. Each Boolean field in this region that is initialised with
    ''' 1 therefore starts True, and each one initialised with 0 starts False.
    ''' </summary>
    Private _flagLatentHeat As Boolean = 1
    Private _flagPrehistoryEffect As Boolean = 1
    ''' <summary>
    ''' Despite the flag prefix this is an Integer, and it starts at 1000 rather than 0 or 1.
    ''' </summary>
    Private _flagTaskControl As Integer = 1000
    ''' <summary>
    ''' The Double literal narrows to Single, whose spacing near 0.5 is about 6e-8. The extra
    ''' 1.16e-10 is far below that, so the field holds exactly 0.5.
    ''' </summary>
    Private _flagAutomaticLinerHeat As Single = 0.5000000001164153
    ''' <summary>
    ''' 0.0350000001490116 is the Double spelling of the Single nearest 0.035, so narrowing it to
    ''' Single loses nothing.
    ''' </summary>
    Private _flagAutomaticLinerMoisture As Single = 0.0350000001490116
    ''' <summary>
    ''' Initialised with 0, so this Boolean and the following flags with 0 start False.
    ''' </summary>
    Private _flagForNtcfEvaluation As Boolean = 0
    Private _flagUseInitialValues As Boolean = 0
    Private _flagEnableNTCF As Boolean = 0
    Private _flagEnableInnerIterateCFD As Boolean = 0
    Private _flagEnableViscousDissipationHeat As Boolean = 1
    Private _flagEnableCompressionHeat As Boolean = 1
    ''' <summary>
    ''' The field starts at -1. The numbers embedded in the name are 1 and 2, so the initial value
    ''' matches neither of them.
    ''' </summary>
    Private _modelState_Steady1_Transient2 As Integer = -1
    ''' <summary>
    ''' Also -1, which is outside the 1 to 4 range that the name encodes.
    ''' </summary>
    Private _simType_Air1_Heat2_Moist3_Conc4 As Integer = -1
    Private _bernoulli_Branch_Recovery As Integer = -1
    Private _flagModelAir As Boolean = 0
    Private _flagModelHeat As Boolean = 1
    Private _flagModelMoisture As Boolean = 0
    Private _flagModelContaminant As Boolean = 1
    Private _flagRetainCSVFiles As Boolean = 1
    ''' <summary>
    ''' A Single holding 1.0, although the name begins with flag.
    ''' </summary>
    Private _flagGravityAcceleration As Single = 1
    Private _splitAroundFans As Boolean = 1
    Private _setVentsimResults As Boolean = 1
    Private _useCSVFile As Boolean = 1
    Private _jobID As Integer = 0
    Private _strataRockModel As Integer = 0
    Private _fineTimeStep As Integer = 0
    ''' <summary>
    ''' An Integer count-like field that starts at -1 rather than 0.
    ''' </summary>
    Private _timeIntervalNumber As Integer = -1
    Private _modifierKFactor As Single = 20
    ''' <summary>
    ''' A Single assigned the widened Single 0.15, so after narrowing it is exactly the Single
    ''' nearest 0.15.
    ''' </summary>
    Private _modifierFanRPM As Single = 0.15000000596046448
    Private _subDivisionFlag As Integer = 1
    ''' <summary>
    ''' Starts at -1, while the three fields after it start at positive values.
    ''' </summary>
    Private _nFix As Integer = -1
    Private _nfloat As Integer = 3
    ''' <summary>
    ''' 1.5 is exactly representable as Single, so no rounding occurs.
    ''' </summary>
    Private _nMax As Single = 1.5
    Private _nForced As Integer = 1
#End Region

    ''' <summary>
    ''' The Editor attribute tells the PropertyGrid to open UIEditors.FileNameEditor for this value.
    ''' The getter returns Nothing, so the grid cell starts empty, and any path chosen in the editor
    ''' is passed to a setter that stores nothing.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(UIEditors.FileNameEditor), GetType(System.Drawing.Design.UITypeEditor)),
         CategoryAttribute("EngineLocation"), DescriptionAttribute("MultiFluxEngineLocation")>
    Public Property MultiFluxEngineLocation As String
        Get
            ' Returns Nothing on every read, so any caller that dereferences the result without a
            ' null check would throw.
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Uses the same file-name editor as the engine location, even though the DescriptionAttribute
    ''' string is a user name. Both this property and the three after it sit in the MultiFluxLicense
    ''' category.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(UIEditors.FileNameEditor), GetType(System.Drawing.Design.UITypeEditor)),
         CategoryAttribute("MultiFluxLicense"), DescriptionAttribute("LicenseUserName")>
    Public Property LicenseUserName As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' This property also opens FileNameEditor, and its getter also returns Nothing.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(UIEditors.FileNameEditor), GetType(System.Drawing.Design.UITypeEditor)),
         CategoryAttribute("MultiFluxLicense"), DescriptionAttribute("LicenseEmail")>
    Public Property LicenseEmail As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' A license-file path, edited through the same FileNameEditor, which the setter then discards.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(UIEditors.FileNameEditor), GetType(System.Drawing.Design.UITypeEditor)),
         CategoryAttribute("MultiFluxLicense"), DescriptionAttribute("LicenseFile")>
    Public Property LicenseFile As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' The fifth property that uses FileNameEditor. Its value is likewise fixed at Nothing on read.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(UIEditors.FileNameEditor), GetType(System.Drawing.Design.UITypeEditor)),
         CategoryAttribute("MultiFluxLicense"), DescriptionAttribute("LicenseActivateDLL")>
    Public Property LicenseActivateDLL As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Properties in the ConditionsOutside category are shown together in the grid when it is
    ''' grouped by category. Each Double getter here returns 0, whatever the matching field holds or
    ''' the user enters.
    ''' </summary>
    <CategoryAttribute("ConditionsOutside"), DescriptionAttribute("outside_HighIntakeTemp")>
    Public Property outside_HighIntakeTemp As Double
        Get
            ' Fixed 0; the field _outside_HighIntakeTemp, initialised to 2, is not consulted.
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsOutside"), DescriptionAttribute("outside_LowIntakeTemp")>
    Public Property outside_LowIntakeTemp As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsOutside"), DescriptionAttribute("outside_HighIntakeBaro")>
    Public Property outside_HighIntakeBaro As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsOutside"), DescriptionAttribute("outside_LowIntakeBaro")>
    Public Property outside_LowIntakeBaro As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsOutside"), DescriptionAttribute("outside_HighIntakeRH")>
    Public Property outside_HighIntakeRH As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' The getter returns 0, while the field of the same stem starts at 293.14999999999998.
    ''' </summary>
    <CategoryAttribute("ConditionsOutside"), DescriptionAttribute("outside_LowIntakeRH")>
    Public Property outside_LowIntakeRH As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsOutside"), DescriptionAttribute("outside_HighIntakeElevation")>
    Public Property outside_HighIntakeElevation As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsOutside"), DescriptionAttribute("outside_LowIntakeElevation")>
    Public Property outside_LowIntakeElevation As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' Start of the ConditionsSubsurface group, which mirrors the outside group property for
    ''' property. Its getters likewise return 0.
    ''' </summary>
    <CategoryAttribute("ConditionsSubsurface"), DescriptionAttribute("subsurface_HighIntakeTemp")>
    Public Property subsurface_HighIntakeTemp As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsSubsurface"), DescriptionAttribute("subsurface_LowIntakeTemp")>
    Public Property subsurface_LowIntakeTemp As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsSubsurface"), DescriptionAttribute("subsurface_HighIntakeBaro")>
    Public Property subsurface_HighIntakeBaro As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsSubsurface"), DescriptionAttribute("subsurface_LowIntakeBaro")>
    Public Property subsurface_LowIntakeBaro As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsSubsurface"), DescriptionAttribute("subsurface_HighIntakeRH")>
    Public Property subsurface_HighIntakeRH As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsSubsurface"), DescriptionAttribute("subsurface_LowIntakeRH")>
    Public Property subsurface_LowIntakeRH As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsSubsurface"), DescriptionAttribute("subsurface_HighIntakeElevation")>
    Public Property subsurface_HighIntakeElevation As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("ConditionsSubsurface"), DescriptionAttribute("subsurface_LowIntakeElevation")>
    Public Property subsurface_LowIntakeElevation As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' Opens the SimulationOptions category. That category is not contiguous, because later
    ''' properties such as flagTaskControl and JobID join it further down.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("startTime")>
    Public Property startTime As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' The DescriptionAttribute string is "startTime", the same as the previous property's, so the
    ''' grid shows identical description text for startTime and endTime.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("startTime")>
    Public Property endTime As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' The getter returns 0 even though the backing field with this stem is initialised to 1.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("atkinsonFlag")>
    Public Property atkinsonFlag As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property


    ''' <summary>
    ''' Heat, moisture and airflow properties are interleaved in source order, but the
    ''' CategoryAttribute strings regroup them into SimulationHeat, SimulationMoisture and
    ''' SimulationAirflow in a categorised grid.
    ''' </summary>
    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_CFD_ErrorLimit_W")>
    Public Property heat_CFD_ErrorLimit_W As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' Belongs to SimulationMoisture although it sits between two SimulationHeat properties.
    ''' </summary>
    <CategoryAttribute("SimulationMoisture"), DescriptionAttribute("moisture_ErrorLimit_kg_s")>
    Public Property moisture_ErrorLimit_kg_s As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' Declared as Double although the name suggests a loop count, so the grid accepts fractional
    ''' input, which the setter then discards.
    ''' </summary>
    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_LoopLimit")>
    Public Property heat_LoopLimit As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationMoisture"), DescriptionAttribute("moistureModelVapourCorrectionLoopRelax")>
    Public Property moistureModelVapourCorrectionLoopRelax As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_ErrorLimit_latent_W")>
    Public Property heat_ErrorLimit_latent_W As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_LoopLimit_latent")>
    Public Property heat_LoopLimit_latent As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_RelaxationFactor_latent")>
    Public Property heat_RelaxationFactor_latent As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_ErrorLimitCondensation")>
    Public Property heat_ErrorLimitCondensation As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_LoopLimitCondensation")>
    Public Property heat_LoopLimitCondensation As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_CondensationFactor")>
    Public Property heat_CondensationFactor As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property


    ''' <summary>
    ''' First of the SimulationAirflow properties; its getter returns 0.
    ''' </summary>
    <CategoryAttribute("SimulationAirflow"), DescriptionAttribute("air_CFD_ErrorLimit_kg_s")>
    Public Property air_CFD_ErrorLimit_kg_s As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationAirflow"), DescriptionAttribute("air_CFD_LoopLimit")>
    Public Property air_CFD_LoopLimit As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationAirflow"), DescriptionAttribute("air_DefaultDensity")>
    Public Property air_DefaultDensity As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' The DescriptionAttribute string repeats the property name exactly, as most properties here
    ''' do.
    ''' </summary>
    <CategoryAttribute("SimulationAirflow"), DescriptionAttribute("air_convergence_BranchVsNetworkPressureFactor")>
    Public Property air_convergence_BranchVsNetworkPressureFactor As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationAirflow"), DescriptionAttribute("air_convergenceRelaxationFactorPreviousFlowRate")>
    Public Property air_convergenceRelaxationFactorPreviousFlowRate As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property


    <CategoryAttribute("SimulationMoisture"), DescriptionAttribute("moisture_CondensateRemoveLimit_kg_s")>
    Public Property moisture_CondensateRemoveLimit_kg_s As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationMoisture"), DescriptionAttribute("moisture_Steam_RemovalLimit_kg_s")>
    Public Property moisture_Steam_RemovalLimit_kg_s As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property


    ''' <summary>
    ''' Placed in SimulationHeat; the field with this stem starts at 101325, while the getter
    ''' returns 0.
    ''' </summary>
    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("heat_CFD_LoopLimit_Temp_C")>
    Public Property heat_CFD_LoopLimit_Temp_C As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' Filed under SimulationAirflow although its name has no air_ prefix.
    ''' </summary>
    <CategoryAttribute("SimulationAirflow"), DescriptionAttribute("turbulent_FluctuationAllowance")>
    Public Property turbulent_FluctuationAllowance As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationAirflow"), DescriptionAttribute("air_RelaxationFactor_OuterLoop")>
    Public Property air_RelaxationFactor_OuterLoop As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' Differs from moisture_Steam_RemovalLimit_kg_s only by the unit suffix. The two are separate
    ''' properties with separate fields.
    ''' </summary>
    <CategoryAttribute("SimulationMoisture"), DescriptionAttribute("moisture_Steam_RemovalLimit")>
    Public Property moisture_Steam_RemovalLimit As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    ''' <summary>
    ''' The DescriptionAttribute string here is "subsurface_LowIntakeElevation", not this property's
    ''' name, so the grid shows the same description text as that subsurface property.
    ''' </summary>
    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("subsurface_LowIntakeElevation")>
    Public Property heat_CondensationLatentHeat_RelaxationFactor As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    <CategoryAttribute("SimulationAirflow"), DescriptionAttribute("air_LoopLimit_OuterIteration")>
    Public Property air_LoopLimit_OuterIteration As Double
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property


    ''' <summary>
    ''' Boolean getters in this file return True regardless of the setter. Unticking the value in
    ''' the grid therefore has no lasting effect, because the grid re-reads True.
    ''' </summary>
    <CategoryAttribute("Flags"), DescriptionAttribute("flagLatentHeat")>
    Public Property flagLatentHeat As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagPrehistoryEffect")>
    Public Property flagPrehistoryEffect As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' An Integer in SimulationOptions rather than Flags. Its getter returns 0, while the field
    ''' starts at 1000.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("flagTaskControl")>
    Public Property flagTaskControl As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' Although named as a flag, this is a Single; the grid edits it as a number.
    ''' </summary>
    <CategoryAttribute("SimulationHeat"), DescriptionAttribute("flagAutomaticLinerHeat")>
    Public Property flagAutomaticLinerHeat As Single
        Get
            Return 0
        End Get
        Set(value As Single)

        End Set
    End Property


    ''' <summary>
    ''' A Single in SimulationMoisture that pairs with flagAutomaticLinerHeat above. Its getter
    ''' returns 0.
    ''' </summary>
    <CategoryAttribute("SimulationMoisture"), DescriptionAttribute("flagAutomaticLinerMoisture")>
    Public Property flagAutomaticLinerMoisture As Single
        Get
            Return 0
        End Get
        Set(value As Single)

        End Set
    End Property

    ''' <summary>
    ''' From here the Flags category holds Boolean properties whose getters return True, even where
    ''' the matching field starts False.
    ''' </summary>
    <CategoryAttribute("Flags"), DescriptionAttribute("flagForNtcfEvaluation")>
    Public Property flagForNtcfEvaluation As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagUseInitialValues")>
    Public Property flagUseInitialValues As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagEnableNTCF")>
    Public Property flagEnableNTCF As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagEnableInnerIterateCFD")>
    Public Property flagEnableInnerIterateCFD As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagEnableViscousDissipationHeat")>
    Public Property flagEnableViscousDissipationHeat As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagEnableCompressionHeat")>
    Public Property flagEnableCompressionHeat As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property


    ''' <summary>
    ''' The DescriptionAttribute string omits the underscore between Steady1 and Transient2, so it
    ''' is not identical to the property name. Any lookup keyed on the exact name would not match.
    ''' </summary>
    <CategoryAttribute("Flags"), DescriptionAttribute("ModelState_Steady1Transient2")>
    Public Property ModelState_Steady1_Transient2 As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' An Integer chooser exposed in Flags; its getter returns 0, a value outside the 1 to 4 range
    ''' the name encodes.
    ''' </summary>
    <CategoryAttribute("Flags"), DescriptionAttribute("SimType_Air1_Heat2_Moist3_Conc4")>
    Public Property SimType_Air1_Heat2_Moist3_Conc4 As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' An Integer in the Flags category; its getter returns 0.
    ''' </summary>
    <CategoryAttribute("Flags"), DescriptionAttribute("Bernoulli_Branch_Recovery")>
    Public Property Bernoulli_Branch_Recovery As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' The four flagModel properties are independent Booleans, so nothing here stops more than one
    ''' being True. As shown, all four always read True.
    ''' </summary>
    <CategoryAttribute("Flags"), DescriptionAttribute("flagModelAir")>
    Public Property flagModelAir As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagModelHeat")>
    Public Property flagModelHeat As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagModelMoisture")>
    Public Property flagModelMoisture As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("Flags"), DescriptionAttribute("flagModelContaminant")>
    Public Property flagModelContaminant As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Returns True on every read.
    ''' </summary>
    <CategoryAttribute("Flags"), DescriptionAttribute("flagRetainCSVFiles")>
    Public Property flagRetainCSVFiles As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' A Single in SimulationOptions; the getter returns 0, whereas the field starts at 1.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("flagGravityAcceleration")>
    Public Property flagGravityAcceleration As Single
        Get
            Return 0
        End Get
        Set(value As Single)

        End Set
    End Property


    ''' <summary>
    ''' SimulationOptions Boolean. Like the other Boolean getters, it returns True.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("SplitAroundFans")>
    Public Property SplitAroundFans As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("SetVentsimResults")>
    Public Property SetVentsimResults As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Reads True whether or not a CSV file is selected anywhere, since the getter takes no input.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("UseCSVFile")>
    Public Property UseCSVFile As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' An Integer identifier that reads 0 on every access.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("JobID")>
    Public Property JobID As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property


    ''' <summary>
    ''' Integer in SimulationOptions; the getter returns 0, the same as the field's initial value.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("strataRockModel")>
    Public Property strataRockModel As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property


    ''' <summary>
    ''' The SimulationDynamic category holds only this property and timeIntervalNumber.
    ''' </summary>
    <CategoryAttribute("SimulationDynamic"), DescriptionAttribute("FineTimeStep")>
    Public Property FineTimeStep As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' The getter returns 0, whereas the field of the same stem starts at -1.
    ''' </summary>
    <CategoryAttribute("SimulationDynamic"), DescriptionAttribute("timeIntervalNumber")>
    Public Property timeIntervalNumber As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' A Single multiplier-style setting; its getter returns 0.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("modifierKFactor")>
    Public Property modifierKFactor As Single
        Get
            Return 0
        End Get
        Set(value As Single)

        End Set
    End Property


    ''' <summary>
    ''' Also returns 0, while the field is initialised to the Single nearest 0.15.
    ''' </summary>
    <CategoryAttribute("SimulationOptions"), DescriptionAttribute("modifierFanRPM")>
    Public Property modifierFanRPM As Single
        Get
            Return 0
        End Get
        Set(value As Single)

        End Set
    End Property

    ''' <summary>
    ''' Start of the SubdivisionOptions group: five settings that appear together when the grid is
    ''' categorised.
    ''' </summary>
    <CategoryAttribute("SubdivisionOptions"), DescriptionAttribute("subDivisionFlag")>
    Public Property subDivisionFlag As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' Integer; returns 0.
    ''' </summary>
    <CategoryAttribute("SubdivisionOptions"), DescriptionAttribute("nFix")>
    Public Property nFix As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' Its DescriptionAttribute string is "nFix", so the grid shows the nFix description for nfloat
    ''' as well.
    ''' </summary>
    <CategoryAttribute("SubdivisionOptions"), DescriptionAttribute("nFix")>
    Public Property nfloat As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' Declared Single while its neighbours are Integer. It also carries the "nFix" description
    ''' string.
    ''' </summary>
    <CategoryAttribute("SubdivisionOptions"), DescriptionAttribute("nFix")>
    Public Property nMax As Single
        Get
            Return 0
        End Get
        Set(value As Single)

        End Set
    End Property

    ''' <summary>
    ''' The fourth property in this group to use the "nFix" description string.
    ''' </summary>
    <CategoryAttribute("SubdivisionOptions"), DescriptionAttribute("nFix")>
    Public Property nForced As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property
    ''' <summary>
    ''' The body is empty, so the items array is never indexed. Passing Nothing, an empty array or
    ''' an array of any length therefore neither throws nor changes the object.
    ''' </summary>
    Public Sub FromString(items As String())
    End Sub

    ''' <summary>
    ''' Returns Nothing. In Visual Basic, concatenating that result with &amp; yields an empty
    ''' string, whereas calling a String method on it throws a NullReferenceException.
    ''' </summary>
    Public Function ToStringV() As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Also returns Nothing. Any CSV writer that uses this result receives no content and must
    ''' handle the Nothing case itself.
    ''' </summary>
    Public Function ToCSVString() As String
        Return Nothing
    End Function

End Class

End Namespace
