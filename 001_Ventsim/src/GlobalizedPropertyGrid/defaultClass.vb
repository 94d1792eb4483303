' Holds the program's option set as one object for a PropertyGrid, built on GlobalizedObject. Each
' property's Category attribute decides which grid group it appears under, so groups such as
' Graphics or Simulation stay together even though their declarations are interleaved here. Its
' Description attribute gives the text attached to that property. Most Graphics and Simulation
' options, plus the General and Costing groups, are nested settings objects held in private
' backing fields. Video, VentsimSystem and LiveViewVentLog options are mostly plain
' auto-properties stored directly on this object. The constructor assigns nothing, so each nested
' settings object is Nothing and the grid shows that entry empty until calling code assigns it.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.ComponentModel.TypeConverter
Imports System.Drawing.Design
Imports System.Windows.Forms.Design

Namespace GlobalizedPropertyGrid

	''' <summary>
	''' No member here reacts to another: every setter only stores its value, so changing one
	''' setting never updates, checks or resets any other setting.
	''' </summary>
	Public Class defaultClass
		Inherits GlobalizedObject


#Region "Private"
		''' <summary>
		''' Backing fields for the nested settings groups. Each getter hands back the stored
		''' reference and each setter replaces it, so a caller holding an object from a getter edits
		''' the same instance the grid displays. Nothing here copies, checks or creates these
		''' objects.
		''' </summary>
		Private _defaultclassFile As clsMainSettings
		Private _defaultclassLicense As clsLicenseSettings
		Private _defaultclassCoordinates As VentsimUI.GlobalizedPropertyGrid.clsCoordinates
		Private _defaultclassColors As clsColorSettings
		Private _defaultclassPlot As clsRenderSettings
		Private _defaultClassSize As clsSizeSettings
		Private _defaultClassBackground As clsBackground
		Private _defaultClassText As clsTextSettings
		Private _defaultClassIcons As clsIconSettings
		Private _defaultClassAirwayDefaults As clsDefaultSettings
		Private _defaultClassEscapeRouteDefaults As clsEscapeRouteSettings
		Private _defaultClassControls As clsControls
		Private _defaultClassDynamic As clsSimDynamic
		Private _defaultClassFire As clsFire
		Private _defaultClassAirflow As clsSimAirflow
		Private _defaultClassHeat As clsSimHeat
		Private _defaultClassContaminant As clsSimContaminant
		Private _defaultClassLiveScripts As clsLiveScripts
		Private _defaultClassDiesel As clsSimDPM
		Private _defaultClassDust As clsSimDust
		Private _defaultClassFlywheel As clsSimFlywheel
		Private _defaultClassGas As clsSimGas
		Private _defaultClassRadon As clsSimRadon
		Private _defaultClassEnvironment As clsSimEnvironment
		Private _defaultClassExplosive As clsSimExplosive
		Private _defaultClassRecirculation As clsSimRecirculation
		Private _defaultClassAirflowConfidence As clsAirflowConfidenceSettings
		Private _defaultclassMining As clsSimMining
		Private _defaultclassPower As clsSimPower
		''' <summary>
		''' Storage for UnitType, changed in this class only through that property's setter.
		''' </summary>
		Private _UnitType As QualaTro.unitnameEnum
		''' <summary>
		''' These two are Public fields rather than private ones. The InstallLanguage and Installer
		''' properties below are ReadOnly, so other code sets these fields directly while the grid
		''' can only display the values.
		''' </summary>
		Public _InstallLanguage As QualaTro.languages
		Public _Installer As enumInstaller
#End Region

		<Category("VentsimSystem"), Description("AutoUpdate"), DefaultValue(False)>
		Public Property AutoUpdate As Boolean
			Get
				Return True
			End Get
			Set(ByVal value As Boolean)

			End Set
		End Property


		<Category("General"), Description("FileSettings")>
		Public Property FileSettings As clsMainSettings
			Get
				Return _defaultclassFile
			End Get
			Set(value As clsMainSettings)
				_defaultclassFile = value
			End Set
		End Property

		<Category("General"), Description("LicenseSettings")>
		Public Property LicenseSettings As clsLicenseSettings
			Get
				Return _defaultclassLicense
			End Get
			Set(value As clsLicenseSettings)
				_defaultclassLicense = value
			End Set
		End Property


		<Category("Graphics"), Description("Coordinates")>
		Public Property Coordinates As VentsimUI.GlobalizedPropertyGrid.clsCoordinates
			Get
				Return _defaultclassCoordinates
			End Get
			Set(value As VentsimUI.GlobalizedPropertyGrid.clsCoordinates)
				_defaultclassCoordinates = value
			End Set
		End Property

		<Category("Graphics"), Description("Colors")>
		Public Property Colors As clsColorSettings
			Get
				Return _defaultclassColors
			End Get
			Set(value As clsColorSettings)
				_defaultclassColors = value
			End Set
		End Property
		''' <summary>
		''' The Rendering property reads and writes _defaultclassPlot, so trace changes to rendering
		''' settings through that field name rather than the property name.
		''' </summary>
		<Category("Graphics"), Description("Rendering")>
		Public Property Rendering As clsRenderSettings
			Get
				Return _defaultclassPlot
			End Get
			Set(value As clsRenderSettings)
				_defaultclassPlot = value
			End Set
		End Property


		''' <summary>
		''' FolderNameEditor from System.Windows.Forms.Design adds a browse button to this grid row.
		''' It opens a folder picker and writes the chosen path back as the string value.
		''' </summary>
		<Category("Video"), Description("VideoFolderSetting"), Editor(GetType(FolderNameEditor), GetType(UITypeEditor))>
		Public Property VideoFolderSetting As String

		''' <summary>
		''' A plain Single with no range check, so zero, negative or fractional rates are stored
		''' exactly as entered.
		''' </summary>
		<Category("Video"), Description("VideoFPSSetting")>
		Public Property VideoFPSSetting As Single

		<Category("Video"), Description("VideoQualitySetting")>
		Public Property VideoQualitySetting As Ventsim.PublicEnums.typeVideoQuality

		<Category("Video"), Description("VideoStopMotion")>
		Public Property VideoStopMotion As String

		''' <summary>
		''' YesNoTypeConverter replaces the default Boolean conversion for the text the grid shows
		''' and accepts. The stored value is still an ordinary Boolean.
		''' </summary>
		<Category("Video"), Description("ActiveWindowOnly"), TypeConverter(GetType(YesNoTypeConverter))>
		Public Property ActiveWindowOnly As Boolean

		<Category("Video"), Description("LaunchVideo"), TypeConverter(GetType(YesNoTypeConverter))>
		Public Property LaunchVideo As Boolean

		<Category("Video"), Description("VideoFolderOpen"), TypeConverter(GetType(YesNoTypeConverter))>
		Public Property VideoFolderOpen As Boolean

		<Category("Video"), Description("ScreenCaptures")>
		Public Property ScreenCaptures As String

		''' <summary>
		''' DefaultValue(True) only tells the grid which value counts as default for bold display
		''' and Reset. It does not initialise the auto-property, so MouseHotSpot starts False until
		''' assigned.
		''' </summary>
		<Category("Video"), Description("MouseHotSpot"), DefaultValue(True), TypeConverter(GetType(YesNoTypeConverter))>
		Public Property MouseHotSpot As Boolean

		<Category("Video"), Description("VideoSize"), DefaultValue(True)>
		Public Property VideoSize As Ventsim.PublicEnums.typeVideoSize

		<Category("Video"), Description("VideoFormat"), DefaultValue(True)>
		Public Property VideoFormat As Ventsim.PublicEnums.typeVideoFormat

		''' <summary>
		''' This Size is a nested settings object, not a System.Drawing.Size, and it appears under
		''' Graphics with the other display groups.
		''' </summary>
		<Category("Graphics"), Description("Size")>
		Public Property Size As clsSizeSettings
			Get
				Return _defaultClassSize
			End Get
			Set(value As clsSizeSettings)
				_defaultClassSize = value
			End Set
		End Property

		''' <summary>
		''' A plain stored flag. Nothing in this class reads it or acts on it when it changes.
		''' </summary>
		<Category("Graphics"), Description("RESETME"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False)>
		Public Property RESETME As Boolean

		<Category("Graphics"), Description("Background")>
		Public Property Background As clsBackground
			Get
				Return _defaultClassBackground
			End Get
			Set(value As clsBackground)
				_defaultClassBackground = value
			End Set
		End Property

		<Category("Graphics"), Description("Text")>
		Public Property Text As clsTextSettings
			Get
				Return _defaultClassText
			End Get
			Set(value As clsTextSettings)
				_defaultClassText = value
			End Set
		End Property


		<Category("Graphics"), Description("Icons")>
		Public Property Icons As clsIconSettings
			Get
				Return _defaultClassIcons
			End Get
			Set(value As clsIconSettings)
				_defaultClassIcons = value
			End Set
		End Property


		''' <summary>
		''' AirwayDefaults sits under General, while EscapeRouteDefaults below sits under
		''' Simulation, so the two default groups appear in different grid sections.
		''' </summary>
		<Category("General"), Description("AirwayDefaults")>
		Public Property AirwayDefaults As clsDefaultSettings
			Get
				Return _defaultClassAirwayDefaults
			End Get
			Set(value As clsDefaultSettings)
				_defaultClassAirwayDefaults = value
			End Set
		End Property

		<Category("Simulation"), Description("EscapeRouteDefaults")>
		Public Property EscapeRouteDefaults As clsEscapeRouteSettings
			Get
				Return _defaultClassEscapeRouteDefaults
			End Get
			Set(value As clsEscapeRouteSettings)
				_defaultClassEscapeRouteDefaults = value
			End Set
		End Property

		<Category("Graphics"), Description("Controls")>
		Public Property Controls As clsControls
			Get
				Return _defaultClassControls
			End Get
			Set(value As clsControls)
				_defaultClassControls = value
			End Set
		End Property

		<Category("Simulation"), Description("Dynamic")>
		Public Property Dynamic As clsSimDynamic
			Get
				Return _defaultClassDynamic
			End Get
			Set(value As clsSimDynamic)
				_defaultClassDynamic = value
			End Set
		End Property

		<Category("Simulation"), Description("Fire")>
		Public Property Fire As clsFire
			Get
				Return _defaultClassFire
			End Get
			Set(value As clsFire)
				_defaultClassFire = value
			End Set
		End Property

		<Category("Simulation"), Description("Airflow")>
		Public Property Airflow As clsSimAirflow
			Get
				Return _defaultClassAirflow
			End Get
			Set(value As clsSimAirflow)
				_defaultClassAirflow = value
			End Set
		End Property

		<Category("Simulation"), Description("Heat")>
		Public Property Heat As clsSimHeat
			Get
				Return _defaultClassHeat
			End Get
			Set(value As clsSimHeat)
				_defaultClassHeat = value
			End Set
		End Property

		<Category("Simulation"), Description("Contaminant")>
		Public Property Contaminant As clsSimContaminant
			Get
				Return _defaultClassContaminant
			End Get
			Set(value As clsSimContaminant)
				_defaultClassContaminant = value
			End Set
		End Property

		<Category("Simulation"), Description("LiveScripts")>
		Public Property LiveScripts As clsLiveScripts
			Get
				Return _defaultClassLiveScripts
			End Get
			Set(value As clsLiveScripts)
				_defaultClassLiveScripts = value
			End Set
		End Property

		<Category("Simulation"), Description("Diesel")>
		Public Property Diesel As clsSimDPM
			Get
				Return _defaultClassDiesel
			End Get
			Set(value As clsSimDPM)
				_defaultClassDiesel = value
			End Set
		End Property

		<Category("Simulation"), Description("Dust")>
		Public Property Dust As clsSimDust
			Get
				Return _defaultClassDust
			End Get
			Set(value As clsSimDust)
				_defaultClassDust = value
			End Set
		End Property

		<Category("Simulation"), Description("ThermalFlywheel")>
		Public Property ThermalFlywheel As clsSimFlywheel
			Get
				Return _defaultClassFlywheel
			End Get
			Set(value As clsSimFlywheel)
				_defaultClassFlywheel = value
			End Set
		End Property

		<Category("Simulation"), Description("Gas")>
		Public Property Gas As clsSimGas
			Get
				Return _defaultClassGas
			End Get
			Set(value As clsSimGas)
				_defaultClassGas = value
			End Set
		End Property

		<Category("Simulation"), Description("Radon")>
		Public Property Radon As clsSimRadon
			Get
				Return _defaultClassRadon
			End Get
			Set(value As clsSimRadon)
				_defaultClassRadon = value
			End Set
		End Property

		<Category("Simulation"), Description("Environment")>
		Public Property Environment As clsSimEnvironment
			Get
				Return _defaultClassEnvironment
			End Get
			Set(value As clsSimEnvironment)
				_defaultClassEnvironment = value
			End Set
		End Property


		<Category("Simulation"), Description("Explosive")>
		Public Property Explosive As clsSimExplosive
			Get
				Return _defaultClassExplosive
			End Get
			Set(value As clsSimExplosive)
				_defaultClassExplosive = value
			End Set
		End Property

		<Category("Simulation"), Description("Recirculation")>
		Public Property Recirculation As clsSimRecirculation
			Get
				Return _defaultClassRecirculation
			End Get
			Set(value As clsSimRecirculation)
				_defaultClassRecirculation = value
			End Set
		End Property

		<Category("Simulation"), Description("AirflowConfidence")>
		Public Property AirflowConfidence As clsAirflowConfidenceSettings
			Get
				Return _defaultClassAirflowConfidence
			End Get
			Set(value As clsAirflowConfidenceSettings)
				_defaultClassAirflowConfidence = value
			End Set
		End Property
		''' <summary>
		''' Mining and Power form the Costing group together with the Currency string below.
		''' </summary>
		<Category("Costing"), Description("Mining")>
		Public Property Mining As clsSimMining
			Get
				Return _defaultclassMining
			End Get
			Set(value As clsSimMining)
				_defaultclassMining = value
			End Set

		End Property


		<Category("Costing"), Description("Power")>
		Public Property Power As clsSimPower
			Get
				Return _defaultclassPower
			End Get
			Set(value As clsSimPower)
				_defaultclassPower = value
			End Set

		End Property

		''' <summary>
		''' The auto-property starts as Nothing rather than "$", because DefaultValue does not
		''' assign a value. The grid treats the value as non-default until it equals "$".
		''' </summary>
		<Category("Costing"), Description("Currency"), DefaultValue("$")>
		Public Property Currency As String

		''' <summary>
		''' Only a stored flag. Nothing in this class converts units or flow values when it changes.
		''' </summary>
		<Category("VentsimSystem"), Description("UseMassFlow"), DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
		Public Property UseMassFlow As Boolean

		Public Function SetUnitType(ByVal typeOfUnit As QualaTro.unitnameEnum) As Boolean
			Return True
		End Function

		''' <summary>
		''' The setter stores the value as given. SetUnitType above neither reads nor writes
		''' _UnitType, so this setter is the only in-class way to change the unit type.
		''' </summary>
		<Category("VentsimSystem"), Description("UnitType"), DefaultValue(0)>
		Public Property UnitType As QualaTro.unitnameEnum
			Get
				Return _UnitType
			End Get
			Set(value As QualaTro.unitnameEnum)
				_UnitType = value
			End Set
		End Property

		''' <summary>
		''' The grid shows this property read-only. Its value comes from the public _InstallLanguage
		''' field, which other code fills.
		''' </summary>
		<Category("VentsimSystem"), Description("InstallLanguage"), DefaultValue(0)>
		Public ReadOnly Property InstallLanguage As QualaTro.languages
			Get
				Return _InstallLanguage
			End Get
		End Property

		<Category("VentsimSystem"), Description("Installer"), DefaultValue(0)>
		Public ReadOnly Property Installer As enumInstaller
			Get
				Return _Installer
			End Get
		End Property
		''' <summary>
		''' languageUser is independent of InstallLanguage. Nothing here copies one into the other,
		''' so a user choice and the installed language can differ.
		''' </summary>
		<Category("VentsimSystem"), Description("Language"), DefaultValue(-1)>
		Public Property languageUser As QualaTro.languages

		Public Function ChineseValid() As Boolean
			Return True
		End Function
		''' <summary>
		''' The LiveViewVentLog Booleans marked DefaultValue(True) start False until assigned. The
		''' attribute only guides bold display and Reset in the grid.
		''' </summary>
		<Category("LiveViewVentLog"), Description("ShowDataType"), DefaultValue(True)>
		Public Property ShowDataType As Boolean

		<Category("LiveViewVentLog"), Description("ShowNames"), DefaultValue(True)>
		Public Property ShowNames As Boolean

		<Category("LiveViewVentLog"), Description("ShowDates"), DefaultValue(True)>
		Public Property ShowDates As Boolean

		<Category("LiveViewVentLog"), Description("ShowUnits"), DefaultValue(True)>
		Public Property ShowUnits As Boolean

		''' <summary>
		''' ShowMaxSize and ShowMinSize are independent Integers. No check keeps the minimum below
		''' the maximum, and both start at 0 rather than their DefaultValue of 50 and 10.
		''' </summary>
		<Category("LiveViewVentLog"), Description("ShowMaxSize"), DefaultValue(50)>
		Public Property ShowMaxSize As Integer

		<Category("LiveViewVentLog"), Description("ShowMinSize"), DefaultValue(10)>
		Public Property ShowMinSize As Integer

		''' <summary>
		''' The four colour properties start as an empty Color until assigned. They have no
		''' DefaultValue, so the grid offers no Reset for them.
		''' </summary>
		<Category("LiveViewVentLog"), Description("VentlogTextColour")>
		Public Property VentlogTextColour As System.Drawing.Color

		<Category("LiveViewVentLog"), Description("LiveViewTextColour")>
		Public Property LiveViewTextColour As System.Drawing.Color

		<Category("LiveViewVentLog"), Description("LiveViewBackColour")>
		Public Property LiveViewBackColour As System.Drawing.Color

		<Category("LiveViewVentLog"), Description("VentlogBackColour")>
		Public Property VentlogBackColour As System.Drawing.Color

		<Category("LiveViewVentLog"), Description("LabelColorGradient"), DefaultValue(False)>
		Public Property LabelColorGradient As Boolean

		<Category("LiveViewVentLog"), Description("ShowComments"), DefaultValue(False)>
		Public Property ShowComments As Boolean

		''' <summary>
		''' Only a stored flag. Nothing in this class starts or schedules any update when it
		''' changes.
		''' </summary>
		<Category("LiveViewVentLog"), Description("asynchronousUpdate"), DefaultValue(False)>
		Public Property asynchronousUpdate As Boolean

		<Category("LiveViewVentLog"), Description("UseDescriptiveName"), DefaultValue(True)>
		Public Property UseDescriptiveName As Boolean

		''' <summary>
		''' AlarmSound has no DefaultValue, so the grid offers no Reset for it. It starts at the
		''' enum's zero value until assigned.
		''' </summary>
		<Category("LiveViewVentLog"), Description("AlarmSound")>
		Public Property AlarmSound As PublicEnums.alarmSounds

		''' <summary>
		''' The constructor gives nothing a value. Nested settings stay Nothing, Booleans False,
		''' numbers 0, strings Nothing and colours empty until calling code assigns them.
		''' </summary>
		Public Sub New()


		End Sub

	End Class


End Namespace
