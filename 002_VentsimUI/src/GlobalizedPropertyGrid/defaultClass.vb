' Describes a settings object for a property grid. The class inherits GlobalizedObject and exposes
' settings groups, video options, system switches and log display options as properties.
' Attributes give each property a category, a description string (mostly repeating the property
' name), and in some cases a default value, a type converter or an editor. Every getter returns a
' fixed value (True, Nothing or 0) and every setter discards its argument. As a result the object
' holds no state between calls, and a value typed into a grid reads back as the fixed value.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports QualaTro


Namespace GlobalizedPropertyGrid


    ''' <summary>
    ''' default and whatever class is needed to get this thing running
    ''' </summary>
    Public Class defaultClass
        Inherits GlobalizedObject

        ' Fields
        Private Shared logger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()
        ''' <summary>
        ''' One field per settings group exposed further down, each typed the same as the matching
        ''' property; for example, _settingsMain and FileSettings are both clsMainSettings, and
        ''' _simFireSettings and Fire are both clsFire.
        ''' </summary>
        Private _settingsMain As clsMainSettings
        Private _settingsLicense As clsLicenseSettings
        Private _settingsCoordinates As clsCoordinates
        Private _settingsColors As clsColorSettings
        Private _settingsRender As clsRenderSettings
        Private _settingsSize As clsSizeSettings
        Private _settingsBackground As clsBackground
        Private _settingsText As clsTextSettings
        Private _settingsIcons As clsIconSettings
        Private _settingsDefaults As clsDefaultSettings
        Private _settingsEscapeRoutes As clsEscapeRouteSettings
        Private _settingsControls As clsControls
        Private _simDynamicSettings As clsSimDynamic
        Private _simFireSettings As clsFire
        Private _simAirflowSettings As clsSimAirflow
        Private _simHeatSettings As clsSimHeat
        Private _simContaminantSettings As clsSimContaminant
        ''' <summary>
        ''' Unlike its neighbours, this field starts with a capital letter, as does
        ''' _AirflowConfidence below; the matching properties are LiveScripts and AirflowConfidence.
        ''' </summary>
        Private _LiveScriptSettings As clsLiveScripts
        Private _simDPMSettings As clsSimDPM
        Private _simDustSettings As clsSimDust
        Private _simFlywheelAnnualSettings As clsSimFlywheelAnnual
        Private _simFlywheelDiurnalSettings As clsSimFlywheelDiurnal
        Private _simGasSettings As clsSimGas
        Private _simRadonSettings As clsSimRadon
        Private _simEnvironmentSettings As clsSimEnvironment
        Private _simRecirculationSettings As clsSimRecirculation
        Private _AirflowConfidence As clsAirflowConfidenceSettings
        Private _simMiningSettings As clsSimMining
        Private _simPowerSettings As clsSimPower
        Private _simVentilationAirMethaneSettings As clsSimVentilationAirMethane
        ''' <summary>
        ''' These three enum fields share their types with UnitType, InstallLanguage/languageUser
        ''' and Installer. Being value-type fields, they start at each enum's zero member.
        ''' </summary>
        Private _unitType As unitnameEnum
        Private _language As languages
        Private _installer As enumInstaller


        ' Properties
        <Description("AutoUpdate"), DefaultValue(False), Category("VentsimSystem")>
        Public Property AutoUpdate() As Boolean
            Get
                ' The getter returns True while DefaultValue says False, so a PropertyGrid treats
                ' the value as changed, draws it bold and offers Reset. Reset passes False to the
                ' setter, which keeps nothing, so the next read is True again.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Category strings group rows in a PropertyGrid. The General category holds this property,
        ''' LicenseSettings and AirwayDefaults.
        ''' </summary>
        <Description("FileSettings"), Category("General")>
        Public Property FileSettings() As clsMainSettings
            Get
                ' Returns Nothing whatever was assigned, because the setter stores nothing; a
                ' caller reading this group must expect Nothing.
                Return Nothing
            End Get
            Set(ByVal value As clsMainSettings)
            End Set
        End Property

        ''' <summary>
        ''' The Category and Description attributes appear here in the reverse order from
        ''' FileSettings. Attribute order has no effect on how the grid uses them.
        ''' </summary>
        <Category("General"), Description("LicenseSettings")>
        Public Property LicenseSettings() As clsLicenseSettings
            Get
                ' Returns Nothing regardless of any earlier assignment.
                Return Nothing
            End Get
            Set(ByVal value As clsLicenseSettings)
            End Set
        End Property

        ''' <summary>
        ''' Graphics groups nine properties in this class: Coordinates, Colors, Rendering, Size,
        ''' RESETME, Background, Text, Icons and Controls.
        ''' </summary>
        <Category("Graphics"), Description("Coordinates")>
        Public Property Coordinates() As clsCoordinates
            Get
                ' Returns Nothing; the value given to the setter is dropped.
                Return Nothing
            End Get
            Set(ByVal value As clsCoordinates)
            End Set
        End Property

        <Category("Graphics"), Description("Colors")>
        Public Property Colors() As clsColorSettings
            Get
                ' Returns Nothing, so this group has no object behind it when read.
                Return Nothing
            End Get
            Set(ByVal value As clsColorSettings)
            End Set
        End Property

        <Category("Graphics"), Description("Rendering")>
        Public Property Rendering() As clsRenderSettings
            Get
                ' Returns Nothing, like the other settings-group getters.
                Return Nothing
            End Get
            Set(ByVal value As clsRenderSettings)
            End Set
        End Property

        ''' <summary>
        ''' The Editor attribute makes the grid use MyVideoFolderEventEditor, a UITypeEditor, when
        ''' the user edits this string.
        ''' </summary>
        <Editor(GetType(MyVideoFolderEventEditor), GetType(UITypeEditor)), Category("Video"), Description("VideoFolderSetting")>
        Public Property VideoFolderSetting As String
            Get
                ' Returns Nothing, so any folder chosen through the editor and passed to the
                ' setter does not come back on the next read.
                Return Nothing
            End Get
            Set(ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' Video groups eleven properties: the folder, FPS, quality, stop-motion, active-window,
        ''' launch, folder-open, screen-capture, mouse hot spot, size and format settings.
        ''' </summary>
        <Category("Video"), Description("VideoFPSSetting")>
        Public Property VideoFPSSetting As Single
            Get
                ' The literal 0 widens to the Single 0.0, whatever frame rate was set.
                Return 0
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        ''' <summary>
        ''' GlobalEnumConverter handles conversion between the typeVideoQuality value and the text
        ''' the grid shows.
        ''' </summary>
        <Category("Video"), Description("VideoQualitySetting"), TypeConverter(GetType(GlobalEnumConverter))>
        Public Property VideoQualitySetting As typeVideoQuality
            Get
                ' Nothing for an enum yields its zero member, so this getter always reports the
                ' typeVideoQuality value 0.
                Return Nothing
            End Get
            Set(ByVal value As typeVideoQuality)
            End Set
        End Property

        <Description("VideoStopMotion"), Category("Video")>
        Public Property VideoStopMotion As String
            Get
                ' Returns Nothing for this string property.
                Return Nothing
            End Get
            Set(ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' YesNoTypeConverter replaces the default Boolean converter for this row; the same
        ''' converter is used on most Boolean switches in the Video, Graphics and VentsimSystem
        ''' categories.
        ''' </summary>
        <TypeConverter(GetType(YesNoTypeConverter)), Category("Video"), Description("ActiveWindowOnly")>
        Public Property ActiveWindowOnly() As Boolean
            Get
                ' Always True, so the grid shows the true value after any edit.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <TypeConverter(GetType(YesNoTypeConverter)), Category("Video"), Description("LaunchVideo")>
        Public Property LaunchVideo As Boolean
            Get
                ' Returns True whatever is assigned.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <Description("VideoFolderOpen"), Category("Video"), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property VideoFolderOpen As Boolean
            Get
                ' Returns True whatever is assigned.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <Category("Video"), Description("ScreenCaptures")>
        Public Property ScreenCaptures() As String
            Get
                ' Returns Nothing for this string property.
                Return Nothing
            End Get
            Set(ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' DefaultValue(True) equals the fixed getter result True, so the grid shows this row as
        ''' unchanged (not bold) and leaves Reset unavailable.
        ''' </summary>
        <DefaultValue(True), Category("Video"), TypeConverter(GetType(YesNoTypeConverter)), Description("MouseHotSpot")>
        Public Property MouseHotSpot() As Boolean
            Get
                ' Returns True, which matches the declared default.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <Category("Video"), TypeConverter(GetType(GlobalEnumConverter)), DefaultValue(True), Description("VideoSize")>
        Public Property VideoSize() As typeVideoSize
            Get
                ' Nothing gives the zero member of typeVideoSize.
                Return Nothing
            End Get
            Set(ByVal value As typeVideoSize)
            End Set
        End Property

        <TypeConverter(GetType(GlobalEnumConverter)), Category("Video"), DefaultValue(True), Description("VideoFormat")>
        Public Property VideoFormat() As typeVideoFormat
            Get
                ' Nothing gives the zero member of typeVideoFormat.
                Return Nothing
            End Get
            Set(ByVal value As typeVideoFormat)
            End Set
        End Property

        <Category("Graphics"), Description("Size")>
        Public Property Size() As clsSizeSettings
            Get
                ' Returns Nothing regardless of any earlier assignment.
                Return Nothing
            End Get
            Set(ByVal value As clsSizeSettings)
            End Set
        End Property

        ''' <summary>
        ''' The default is False but the getter gives True, so the grid marks this switch as
        ''' changed.
        ''' </summary>
        <TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False), Category("Graphics"), Description("RESETME")>
        Public Property RESETME As Boolean
            Get
                ' Returns True whatever is assigned.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <Description("Background"), Category("Graphics")>
        Public Property Background() As clsBackground
            Get
                ' Returns Nothing for the background group.
                Return Nothing
            End Get
            Set(ByVal value As clsBackground)
            End Set
        End Property

        <Description("Text"), Category("Graphics")>
        Public Property Text() As clsTextSettings
            Get
                ' The property is named Text but holds a clsTextSettings object; here it returns
                ' Nothing.
                Return Nothing
            End Get
            Set(ByVal value As clsTextSettings)
            End Set
        End Property

        <Category("Graphics"), Description("Icons")>
        Public Property Icons() As clsIconSettings
            Get
                ' Returns Nothing for the icon group.
                Return Nothing
            End Get
            Set(ByVal value As clsIconSettings)
            End Set
        End Property

        <Category("General"), Description("AirwayDefaults")>
        Public Property AirwayDefaults() As clsDefaultSettings
            Get
                ' Listed under General rather than Graphics or Simulation; the getter returns
                ' Nothing.
                Return Nothing
            End Get
            Set(ByVal value As clsDefaultSettings)
            End Set
        End Property

        ''' <summary>
        ''' Browsable(True) gives the same result as leaving the attribute off, so the row is
        ''' listed. The description string is EscapeRoutes, while the property is named
        ''' EscapeRouteDefaults.
        ''' </summary>
        <Description("EscapeRoutes"), Category("Simulation"), Browsable(True)>
        Public Property EscapeRouteDefaults() As clsEscapeRouteSettings
            Get
                ' Returns Nothing for the escape-route group.
                Return Nothing
            End Get
            Set(ByVal value As clsEscapeRouteSettings)
            End Set
        End Property

        <Category("Graphics"), Description("Controls")>
        Public Property Controls() As clsControls
            Get
                ' Returns Nothing for the controls group.
                Return Nothing
            End Get
            Set(ByVal value As clsControls)
            End Set
        End Property

        ''' <summary>
        ''' Simulation groups sixteen properties, from EscapeRouteDefaults through
        ''' AirflowConfidence.
        ''' </summary>
        <Description("Dynamic"), Category("Simulation")>
        Public Property Dynamic() As clsSimDynamic
            Get
                ' Returns Nothing, like every other object-typed getter in the class.
                Return Nothing
            End Get
            Set(ByVal value As clsSimDynamic)
            End Set
        End Property

        <Description("Fire"), Category("Simulation")>
        Public Property Fire() As clsFire
            Get
                ' Returns Nothing for the fire group.
                Return Nothing
            End Get
            Set(ByVal value As clsFire)
            End Set
        End Property

        <Description("Airflow"), Category("Simulation")>
        Public Property Airflow() As clsSimAirflow
            Get
                ' Returns Nothing for the airflow group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimAirflow)
            End Set
        End Property

        <Category("Simulation"), Description("Heat")>
        Public Property Heat() As clsSimHeat
            Get
                ' Returns Nothing for the heat group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimHeat)
            End Set
        End Property

        <Description("Contaminant"), Category("Simulation")>
        Public Property Contaminant() As clsSimContaminant
            Get
                ' Returns Nothing for the contaminant group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimContaminant)
            End Set
        End Property

        <Category("Simulation"), Description("LiveScripts")>
        Public Property LiveScripts() As clsLiveScripts
            Get
                ' Returns Nothing for the live-script group.
                Return Nothing
            End Get
            Set(ByVal value As clsLiveScripts)
            End Set
        End Property

        ''' <summary>
        ''' The row is described as Diesel but is typed clsSimDPM.
        ''' </summary>
        <Browsable(True), Category("Simulation"), Description("Diesel")>
        Public Property Diesel() As clsSimDPM
            Get
                ' Returns Nothing for this group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimDPM)
            End Set
        End Property

        <Description("Dust"), Category("Simulation")>
        Public Property Dust() As clsSimDust
            Get
                ' Returns Nothing for the dust group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimDust)
            End Set
        End Property

        ''' <summary>
        ''' This property and DiurnalThermalFlywheel use separate types, clsSimFlywheelAnnual and
        ''' clsSimFlywheelDiurnal.
        ''' </summary>
        <Category("Simulation"), Description("AnnualThermalFlywheel")>
        Public Property AnnualThermalFlywheel() As clsSimFlywheelAnnual
            Get
                ' Returns Nothing for the annual flywheel group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimFlywheelAnnual)
            End Set
        End Property

        <Category("Simulation"), Description("DiurnalThermalFlywheel")>
        Public Property DiurnalThermalFlywheel() As clsSimFlywheelDiurnal
            Get
                ' Returns Nothing for the diurnal flywheel group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimFlywheelDiurnal)
            End Set
        End Property

        <Description("Gas"), Category("Simulation")>
        Public Property Gas() As clsSimGas
            Get
                ' Returns Nothing for the gas group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimGas)
            End Set
        End Property

        <Browsable(True), Category("Simulation"), Description("Radon")>
        Public Property Radon() As clsSimRadon
            Get
                ' Returns Nothing for the radon group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimRadon)
            End Set
        End Property

        <Description("Environment"), Category("Simulation")>
        Public Property Environment() As clsSimEnvironment
            Get
                ' Returns Nothing for the environment group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimEnvironment)
            End Set
        End Property

        <Category("Simulation"), Description("Recirculation")>
        Public Property Recirculation() As clsSimRecirculation
            Get
                ' Returns Nothing for the recirculation group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimRecirculation)
            End Set
        End Property

        <Category("Simulation"), Description("AirflowConfidence")>
        Public Property AirflowConfidence As clsAirflowConfidenceSettings
            Get
                ' Returns Nothing for the airflow-confidence group.
                Return Nothing
            End Get
            Set(ByVal value As clsAirflowConfidenceSettings)
            End Set
        End Property

        ''' <summary>
        ''' Costing groups four properties: Mining, Power, VentilationAirMethane and Currency.
        ''' </summary>
        <Browsable(True), Category("Costing"), Description("Mining")>
        Public Property Mining() As clsSimMining
            Get
                ' Returns Nothing for the mining group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimMining)
            End Set
        End Property

        <Description("Power"), Category("Costing")>
        Public Property Power() As clsSimPower
            Get
                ' Returns Nothing for the power group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimPower)
            End Set
        End Property

        ''' <summary>
        ''' The description string is Methane, shorter than the property name VentilationAirMethane.
        ''' </summary>
        <Category("Costing"), Description("Methane")>
        Public Property VentilationAirMethane() As clsSimVentilationAirMethane
            Get
                ' Returns Nothing for this group.
                Return Nothing
            End Get
            Set(ByVal value As clsSimVentilationAirMethane)
            End Set
        End Property

        ''' <summary>
        ''' The default is the string "$" but the getter gives Nothing. Nothing does not equal "$",
        ''' so the grid shows Currency as changed.
        ''' </summary>
        <Description("Currency"), Category("Costing"), DefaultValue("$")>
        Public Property Currency() As String
            Get
                Return Nothing
            End Get
            Set(ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' VentsimSystem groups thirteen properties, from AutoUpdate through languageUser.
        ''' </summary>
        <Category("VentsimSystem"), Description("UseMassFlow"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False)>
        Public Property UseMassFlow() As Boolean
            Get
                ' Returns True against a declared default of False.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <Browsable(True), TypeConverter(GetType(YesNoTypeConverter)), Category("VentsimSystem"), DefaultValue(False), Description("UseOldEditPropertiesDisplay")>
        Public Property UseOldEditPropertiesDisplay() As Boolean
            Get
                ' Returns True against a declared default of False.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <DefaultValue(0), TypeConverter(GetType(GlobalEnumConverter)), Category("VentsimSystem"), Description("DefaultScreenCursorMode")>
        Public Property DefaultScreenCursorMode() As DefaultScreenModeCursorType
            Get
                ' Nothing yields the zero member of DefaultScreenModeCursorType, converted for
                ' display by GlobalEnumConverter.
                Return Nothing
            End Get
            Set(ByVal value As DefaultScreenModeCursorType)
            End Set
        End Property

        <Description("RefreshEditFormWithSelect"), Category("VentsimSystem"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(True)>
        Public Property RefreshEditFormWithSelect() As Boolean
            Get
                ' Returns True, which matches DefaultValue(True), so the row shows as unchanged.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <DefaultValue(False), Description("UseRoughness"), TypeConverter(GetType(YesNoTypeConverter)), Category("VentsimSystem")>
        Public Property UseRoughness() As Boolean
            Get
                ' Returns True against a declared default of False.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <TypeConverter(GetType(YesNoTypeConverter)), Category("VentsimSystem"), DefaultValue(True), Description("RelockStageAfterStageChange")>
        Public Property RelockStageAfterStageChange() As Boolean
            Get
                ' Returns True, which matches DefaultValue(True).
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <Description("UseMultiGoalSeek"), DefaultValue(False), Category("VentsimSystem"), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property UseMultiGoalSeek() As Boolean
            Get
                ' Returns True against a declared default of False.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <Category("VentsimSystem"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False), Description("DisableAutoSimulationOnAllModels")>
        Public Property DisableAutoSimulationOnAllModels() As Boolean
            Get
                ' Returns True against a declared default of False.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Reports True for any typeOfUnit and changes nothing. After a call such as SetUnitType
        ''' with any member, UnitType still reads the zero member of unitnameEnum.
        ''' </summary>
        Public Function SetUnitType(ByVal typeOfUnit As unitnameEnum) As Boolean
            Return True
        End Function

        <DefaultValue(0), TypeConverter(GetType(GlobalEnumConverter)), Description("UnitType"), Category("VentsimSystem")>
        Public Property UnitType() As unitnameEnum
            Get
                ' Nothing yields the zero member of unitnameEnum, regardless of SetUnitType or the
                ' setter below.
                Return Nothing
            End Get
            Set(ByVal value As unitnameEnum)
            End Set
        End Property

        <DefaultValue(0), TypeConverter(GetType(GlobalEnumConverter)), Category("VentsimSystem"), Description("InstallLanguage")>
        Public Property InstallLanguage() As languages
            Get
                ' Returns the zero member of languages.
                Return Nothing
            End Get
            Set(ByVal value As languages)
            End Set
        End Property

        <Category("VentsimSystem"), TypeConverter(GetType(GlobalEnumConverter)), DefaultValue(0), Description("Installer")>
        Public Property Installer() As enumInstaller
            Get
                ' Returns the zero member of enumInstaller.
                Return Nothing
            End Get
            Set(ByVal value As enumInstaller)
            End Set
        End Property

        ''' <summary>
        ''' Shown under the description Language. This property shares the languages enum with
        ''' InstallLanguage, and both getters return its zero member, so the two always read the
        ''' same.
        ''' </summary>
        <DefaultValue(0), Category("VentsimSystem"), TypeConverter(GetType(GlobalEnumConverter)), Description("Language")>
        Public Property languageUser() As languages
            Get
                ' Returns the zero member of languages.
                Return Nothing
            End Get
            Set(ByVal value As languages)
            End Set
        End Property

        ''' <summary>
        ''' Takes no input and reports True on every call.
        ''' </summary>
        Public Function ChineseValid() As Boolean
            Return True
        End Function

        ''' <summary>
        ''' DynamicScriptsVentLog groups fourteen properties. Its Boolean rows have no
        ''' YesNoTypeConverter, so the grid uses the standard Boolean converter and offers True and
        ''' False.
        ''' </summary>
        <DefaultValue(True), Description("ShowNames"), Category("DynamicScriptsVentLog")>
        Public Property ShowNames() As Boolean
            Get
                ' Returns True, which matches the declared default.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <DefaultValue(True), Description("ShowDates"), Category("DynamicScriptsVentLog")>
        Public Property ShowDates() As Boolean
            Get
                ' Returns True, which matches the declared default.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <DefaultValue(True), Category("DynamicScriptsVentLog"), Description("ShowUnits")>
        Public Property ShowUnits() As Boolean
            Get
                ' Returns True, which matches the declared default.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' The default is 50 but the getter gives 0, so the grid marks the row as changed. Reset
        ''' passes 50 to the setter, which discards it.
        ''' </summary>
        <DefaultValue(50), Category("DynamicScriptsVentLog"), Description("ShowMaxSize")>
        Public Property ShowMaxSize() As Integer
            Get
                ' Returns 0, the same as ShowMinSize, so the minimum never exceeds the maximum
                ' when read.
                Return 0
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

        <Category("DynamicScriptsVentLog"), Description("ShowMinSize"), DefaultValue(10)>
        Public Property ShowMinSize() As Integer
            Get
                ' Returns 0 against a declared default of 10.
                Return 0
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

        <DefaultValue(0), Description("VentlogTextColour"), Category("DynamicScriptsVentLog")>
        Public Property VentlogTextColour() As Color
            Get
                ' Nothing for a Color structure gives Color.Empty, whose IsEmpty is True and whose
                ' components are all 0.
                Return Nothing
            End Get
            Set(ByVal value As Color)
            End Set
        End Property

        <DefaultValue(0), Description("DynamicScriptsTextColour"), Category("DynamicScriptsVentLog")>
        Public Property DynamicScriptsTextColour() As Color
            Get
                ' Returns Color.Empty.
                Return Nothing
            End Get
            Set(ByVal value As Color)
            End Set
        End Property

        <DefaultValue(0), Description("DynamicScriptsBackColour"), Category("DynamicScriptsVentLog")>
        Public Property DynamicScriptsBackColour() As Color
            Get
                ' Returns Color.Empty.
                Return Nothing
            End Get
            Set(ByVal value As Color)
            End Set
        End Property

        <DefaultValue(0), Description("VentlogBackColour"), Category("DynamicScriptsVentLog")>
        Public Property VentlogBackColour() As Color
            Get
                ' Returns Color.Empty.
                Return Nothing
            End Get
            Set(ByVal value As Color)
            End Set
        End Property

        <Category("DynamicScriptsVentLog"), DefaultValue(False), Description("LabelColorGradient")>
        Public Property LabelColorGradient() As Boolean
            Get
                ' Returns True against a declared default of False.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <Description("ShowComments"), Category("DynamicScriptsVentLog"), DefaultValue(False)>
        Public Property ShowComments() As Boolean
            Get
                ' Returns True against a declared default of False.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' The lower-case name is used as it stands, both as the property name and as the
        ''' description string.
        ''' </summary>
        <Description("asynchronousUpdate"), Category("DynamicScriptsVentLog"), DefaultValue(False)>
        Public Property asynchronousUpdate() As Boolean
            Get
                ' Returns True against a declared default of False.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        <DefaultValue(True), Category("DynamicScriptsVentLog"), Description("UseDescriptiveName")>
        Public Property UseDescriptiveName() As Boolean
            Get
                ' Returns True, which matches the declared default.
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' This row declares no DefaultValue; its alarmSounds value is converted for display by
        ''' GlobalEnumConverter.
        ''' </summary>
        <Category("DynamicScriptsVentLog"), Description("AlarmSound"), TypeConverter(GetType(GlobalEnumConverter))>
        Public Property AlarmSound() As alarmSounds
            Get
                ' Nothing yields the zero member of alarmSounds.
                Return Nothing
            End Get
            Set(ByVal value As alarmSounds)
            End Set
        End Property

    End Class

End Namespace
