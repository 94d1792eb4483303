' Exposes the current study's heat, radon and recirculation simulation settings to a property
' grid, one class per group. Most properties keep no value of their own: they read or write a
' member reached from GStudy, mostly GStudy.HeatSim and GStudy.EnvirData, so an edit in the grid
' changes the study at once. A later read shows whatever the study now holds. The heat getters use
' GStudy.HeatSim, GStudy.Diesel and GStudy.ElectricVehicle without checks, so these objects must
' exist before the grid asks for a row. Attributes give each row its category, its default value,
' its description text and the type converter the grid applies.
Imports System.ComponentModel
Imports QualaTro

Namespace GlobalizedPropertyGrid
''' <summary>
''' The class-level TypeConverter is the converter the grid uses for the object as a whole, and all
''' three classes here use the same ConnectStringPropertiesConverter.
''' </summary>
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimHeat
	Inherits GlobalizedObject

#Region "Heat"
	''' <summary>
	''' This row is filed under SimulationEnvironment, while every other categorised row in the
	''' class uses SimulationHeat, so the grid shows it in its own group. DefaultValue only tells
	''' the grid which value counts as unchanged: non-default values appear in bold, and Reset
	''' restores the default. It does not set up HeatSim.
	''' </summary>
	<CategoryAttribute("SimulationEnvironment"), DefaultValue(0.5F)>
	<Description("HeatTransferFactor")>
	Public Property HeatTransferFactor As Single
		Get
			Return GStudy.HeatSim.HeatTransferFactor
		End Get
		Set(value As Single)
			GStudy.HeatSim.HeatTransferFactor = value
		End Set
	End Property

	''' <summary>
	''' The row is labelled as a minimum but is bound to HeatSim.Divisions. Any integer entered,
	''' including zero or a negative number, is stored without a range check here.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue(0)>
	<Description("HeatDivisionsMin")>
	Public Property HeatDivisionsMin As Integer
		Get
			Return GStudy.HeatSim.Divisions
		End Get
		Set(value As Integer)
			GStudy.HeatSim.Divisions = value
		End Set
	End Property

	''' <summary>
	''' The grid name and the backing member differ: the diesel load factor is kept in
	''' HeatSim.MotorFactor.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue(1.0F)>
	<Description("DieselLoadFactor")>
	<Browsable(True)>
	Public Property DieselLoadFactor As Single
		Get
			Return GStudy.HeatSim.MotorFactor
		End Get
		Set(value As Single)
			GStudy.HeatSim.MotorFactor = value
		End Set
	End Property

	''' <summary>
	''' This property is typed String, so the grid edits it as free text and the setter passes the
	''' text unchanged to HeatSim.Segment. The other String rows below follow the same pattern.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue("0")>
	<Description("HeatSegmentLength")>
	Public Property HeatSegmentLength As String
		Get
			Return GStudy.HeatSim.Segment
		End Get
		Set(value As String)
			GStudy.HeatSim.Segment = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue(1)>
	<Description("MultiHeatIterations")>
	Public Property MultiHeatIterations As Integer
		Get
			Return GStudy.HeatSim.MultiHeatIterations
		End Get
		Set(value As Integer)
			GStudy.HeatSim.MultiHeatIterations = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue(4.0F)>
	<Description("RefrigerationCOP")>
	Public Property RefrigerationCOP As Single
		Get
			Return GStudy.HeatSim.RefrigerationCOP
		End Get
		Set(value As Single)
			GStudy.HeatSim.RefrigerationCOP = value
		End Set
	End Property

	''' <summary>
	''' Unlike most rows in this class, diesel efficiency is stored on GStudy.Diesel rather than
	''' HeatSim.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue("0.35")>
	<Description("DieselEfficiency")>
	<Browsable(True)>
	Public Property DieselEfficiency As String
		Get
			Return GStudy.Diesel.Efficiency
		End Get
		Set(value As String)

			GStudy.Diesel.Efficiency = value
		End Set
	End Property

	''' <summary>
	''' The grid label WaterToDieselRatio is backed by HeatSim.DieselWaterFactor.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue(0.0F)>
	<Description("WaterToDieselRatio")>
	<Browsable(True)>
	Public Property WaterToDieselRatio As Single
		Get
			Return GStudy.HeatSim.DieselWaterFactor
		End Get
		Set(value As Single)
			GStudy.HeatSim.DieselWaterFactor = value
		End Set
	End Property

	''' <summary>
	''' Electric vehicle settings are read from GStudy.ElectricVehicle, which is a separate object
	''' from HeatSim. ElectricVehicleLatentHeatFactor below uses the same object.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue("0.95")>
	<Description("ElectricVehicleEfficiency")>
	<Browsable(True)>
	Public Property ElectricVehicleEfficiency As String
		Get
			Return GStudy.ElectricVehicle.Efficiency
		End Get
		Set(value As String)
			GStudy.ElectricVehicle.Efficiency = value
		End Set
	End Property


	<Category("SimulationHeat")>
	<DefaultValue("28.5")>
	<Description("LimitingWetBulbTemperature")>
	<Browsable(True)>
	Public Property LimitingWetBulbTemperature As String
		Get
			Return GStudy.HeatSim.LimitingWBT
		End Get
		Set(value As String)
			GStudy.HeatSim.LimitingWBT = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue("1000")>
	<Description("FogCarryingMaximumCapacity")>
	<Browsable(True)>
	Public Property FogCarryingMaximumCapacity As String
		Get
			Return GStudy.HeatSim.FogCarryingMax
		End Get
		Set(value As String)
			GStudy.HeatSim.FogCarryingMax = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue("0.5")>
	<Description("ElectricVehicleLatentHeatFactor")>
	<Browsable(True)>
	Public Property ElectricVehicleLatentHeatFactor As String
		Get
			Return GStudy.ElectricVehicle.LatentHeatFactor
		End Get
		Set(value As String)
			GStudy.ElectricVehicle.LatentHeatFactor = value
		End Set
	End Property

	''' <summary>
	''' The upper and lower temperature limits are stored in two separate HeatSim members. Nothing
	''' here checks that the minimum stays below the limit.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue("0")>
	<Description("TemperatureLimit")>
	Public Property TemperatureLimit As String
		Get
			Return GStudy.HeatSim.TemperatureLimit
		End Get
		Set(value As String)
			GStudy.HeatSim.TemperatureLimit = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue("0")>
	<Description("TemperatureMinimumLimit")>
	Public Property TemperatureMinimumLimit As String
		Get
			Return GStudy.HeatSim.MinimumTemperatureLimit
		End Get
		Set(value As String)
			GStudy.HeatSim.MinimumTemperatureLimit = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue("1")>
	<Description("AirToAirHeaterTolerance")>
	Public Property AirToAirHeaterTolerance As String
		Get
			Return GStudy.HeatSim.AirHeaterTolerance
		End Get
		Set(value As String)
			GStudy.HeatSim.AirHeaterTolerance = value
		End Set
	End Property

	''' <summary>
	''' The label says mass flow, but the value is kept in HeatSim.MaxFlowLimit.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue("0")>
	<Description("MassFlowLimit")>
	Public Property MassFlowLimit As String
		Get
			Return GStudy.HeatSim.MaxFlowLimit
		End Get
		Set(value As String)
			GStudy.HeatSim.MaxFlowLimit = value
		End Set
	End Property

	''' <summary>
	''' HeatIterations is a Single while MultiHeatIterations is an Integer, so fractional input is
	''' accepted here and stored as entered.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue(0.0F)>
	<Description("HeatIterations")>
	Public Property HeatIterations As Single
		Get
			Return GStudy.HeatSim.HeatIterations
		End Get
		Set(value As Single)
			GStudy.HeatSim.HeatIterations = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue("0")>
	<Description("TemperatureAccuracy")>
	Public Property TemperatureAccuracy As String
		Get
			Return GStudy.HeatSim.TemperatureAcc
		End Get
		Set(value As String)
			GStudy.HeatSim.TemperatureAcc = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue("0")>
	<Description("MaximumHeatInput")>
	Public Property MaximumHeatInput As String
		Get
			Return GStudy.HeatSim.MaxHeat
		End Get
		Set(value As String)
			GStudy.HeatSim.MaxHeat = value
		End Set
	End Property

	''' <summary>
	''' RESETME has no Category attribute, so the grid does not group it with the SimulationHeat
	''' rows.
	''' </summary>
	<TypeConverter(GetType(YesNoTypeConverter))>
	<Description("RESETME")>
	<DefaultValue(False)>
	Public Property RESETME As Boolean
		Get
			' The getter returns True whatever was last set. Only the setter reaches the study,
			' and it passes the chosen value to HeatSim.RestartFromZero.
			Return True
		End Get
		Set(value As Boolean)

			GStudy.HeatSim.RestartFromZero = value
		End Set
	End Property


	''' <summary>
	''' The three inclusion toggles all default to True. Each one switches a single heat-transfer
	''' path in HeatSim, independently of the other two.
	''' </summary>
	<Category("SimulationHeat")>
	<Browsable(True), TypeConverter(GetType(YesNoTypeConverter))>
	<DefaultValue(True)>
	<Description("includeDuctAirwayHeatTransfer")>
	Public Property includeDuctAirwayHeatTransfer As Boolean
		Get
			Return GStudy.HeatSim.IncludeAirwayToDuctHeatTransfer
		End Get
		Set(value As Boolean)
			GStudy.HeatSim.IncludeAirwayToDuctHeatTransfer = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<Browsable(True), TypeConverter(GetType(YesNoTypeConverter))>
	<DefaultValue(True)>
	<Description("includeWaterwayToAirwayHeatTransfer")>
	Public Property includeWaterwayToAirwayHeatTransfer As Boolean
		Get
			Return GStudy.HeatSim.IncludeWaterToAirwayHeatTransfer
		End Get
		Set(value As Boolean)
			GStudy.HeatSim.IncludeWaterToAirwayHeatTransfer = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<Browsable(True), TypeConverter(GetType(YesNoTypeConverter))>
	<DefaultValue(True)>
	<Description("includeConveyorToAirwayHeatTransfer")>
	Public Property includeConveyorToAirwayHeatTransfer As Boolean
		Get
			Return GStudy.HeatSim.IncludeConveyorToAirwayHeatTransfer
		End Get
		Set(value As Boolean)
			GStudy.HeatSim.IncludeConveyorToAirwayHeatTransfer = value
		End Set
	End Property

	''' <summary>
	''' The trial count is stored as HeatSim.SensitivityMaxTrials, and zero or negative counts are
	''' not rejected here.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue(20)>
	<Description("noOfHeatSensitivityTrials")>
	Public Property noOfHeatSensitivityTrials As Integer
		Get
			Return GStudy.HeatSim.SensitivityMaxTrials
		End Get
		Set(value As Integer)
			GStudy.HeatSim.SensitivityMaxTrials = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue(0.55F)>
	<Description("ClothingThermalResistance")>
	Public Property ClothingThermalResistance As Single
		Get
			Return GStudy.HeatSim.ClothingThermalRes
		End Get
		Set(value As Single)
			GStudy.HeatSim.ClothingThermalRes = value
		End Set
	End Property

	''' <summary>
	''' The label speaks of permeation efficiency, but the value is written to
	''' HeatSim.ClothingVaporResistance.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue(0.45F)>
	<Description("ClothingVaporPermeationEfficiency")>
	Public Property ClothingVaporPermeationEfficiency As Single
		Get
			Return GStudy.HeatSim.ClothingVaporResistance
		End Get
		Set(value As Single)
			GStudy.HeatSim.ClothingVaporResistance = value
		End Set
	End Property

	''' <summary>
	''' The minimum and maximum core temperatures are stored separately, and nothing here keeps the
	''' minimum at or below the maximum. For example, entering 40 as the minimum while the maximum
	''' is at its default of 39.5 is accepted as is.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue(37.6F)>
	<Description("TWLCoreTemperatureMinimum")>
	Public Property TWLCoreTemperatureMinimum As Single
		Get
			Return GStudy.HeatSim.TWLCoreTempMin
		End Get
		Set(value As Single)
			GStudy.HeatSim.TWLCoreTempMin = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<DefaultValue(39.5F)>
	<Description("TWLCoreTemperatureMaximum")>
	Public Property TWLCoreTemperatureMaximum As Single
		Get
			Return GStudy.HeatSim.TWLCoreTempMax
		End Get
		Set(value As Single)
			GStudy.HeatSim.TWLCoreTempMax = value
		End Set
	End Property

	''' <summary>
	''' Unlike the neighbouring Boolean rows, this one has no YesNoTypeConverter, so the grid falls
	''' back to the standard Boolean converter for it.
	''' </summary>
	<Category("SimulationHeat")>
	<DefaultValue(False)>
	<Description("TWLUseAlternateMethod")>
	Public Property TWLUseAlternateMethod As Boolean
		Get
			Return GStudy.HeatSim.TWLUseAlternateMethod
		End Get
		Set(value As Boolean)
			GStudy.HeatSim.TWLUseAlternateMethod = value
		End Set
	End Property

	<Category("SimulationHeat")>
	<TypeConverter(GetType(YesNoTypeConverter))>
	<DefaultValue(False)>
	<Description("UseWetnessFractionNonSplitMethod")>
	Public Property UseWetnessFractionNonSplitMethod As Boolean
		Get
			Return GStudy.HeatSim.UseWetnessFractionNonSplitMethod
		End Get
		Set(value As Boolean)
			GStudy.HeatSim.UseWetnessFractionNonSplitMethod = value
		End Set
	End Property


#End Region

End Class

<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimRadon
	Inherits GlobalizedObject

#Region "Radon"

	''' <summary>
	''' The annual work hours are stored in EnvirData.Worksp_hours, and the grid default is 2040.
	''' </summary>
	<DefaultValue(2040), Description("WorkHoursinYear"), Category("Radon")>
	Public Property WorkHoursinYear As Integer
		Get
			Return GStudy.EnvirData.Worksp_hours
		End Get
		Set(ByVal value As Integer)
			GStudy.EnvirData.Worksp_hours = value
		End Set
	End Property

	<DefaultValue("0.003"), Description("AllowableError"), Category("Radon")>
	Public Property AllowableError As String
		Get
			Return GStudy.EnvirData.DCF_errorN
		End Get
		Set(ByVal value As String)
			GStudy.EnvirData.DCF_errorN = value
		End Set
	End Property

	''' <summary>
	''' Unlike the rows backed by EnvirData, radon decay and the equilibrium factor are stored
	''' directly on GStudy.
	''' </summary>
	<DefaultValue(True), Description("IncludeRadonDecay"), Category("Radon"), TypeConverter(GetType(YesNoTypeConverter))>
	Public Property IncludeRadonDecay As Boolean
		Get
			Return GStudy.IncludeRnDecay
		End Get
		Set(ByVal value As Boolean)
			GStudy.IncludeRnDecay = value
		End Set
	End Property

	<DefaultValue("0"), Category("Radon"), Description("SetEquilibriumFactor")>
	Public Property SetEquilibriumFactor As String
		Get
			Return GStudy.EquilibriumFactor
		End Get
		Set(ByVal value As String)
			GStudy.EquilibriumFactor = value
		End Set
	End Property

	''' <summary>
	''' On read, CType converts the stored value to the enum. On write, the enum is assigned back
	''' unchanged, so both directions share the same underlying numbers.
	''' </summary>
	<DefaultValue(0), Category("Radon"), Description("DoseCalculatedFrom"), TypeConverter(GetType(GlobalEnumConverter))>
	Public Property DoseCalculatedFrom As RadonDoseCalculatedFrom
		Get
			Return CType(GStudy.EnvirData.Ventsim_Parameters.Final_Concentration_Time_Calculation, RadonDoseCalculatedFrom)
		End Get
		Set(ByVal value As RadonDoseCalculatedFrom)
			GStudy.EnvirData.Ventsim_Parameters.Final_Concentration_Time_Calculation = value
		End Set
	End Property

	''' <summary>
	''' This works the same way as DoseCalculatedFrom, but the value is kept in
	''' EnvirData.DCFRatioMethod.
	''' </summary>
	<DefaultValue(0), Category("Radon"), Description("RadonProgenyDCFMethod"), TypeConverter(GetType(GlobalEnumConverter))>
	Public Property RadonProgenyDCFMethod As RadonProgenyDCFMethod
		Get
			Return CType(GStudy.EnvirData.DCFRatioMethod, RadonProgenyDCFMethod)
		End Get
		Set(ByVal value As RadonProgenyDCFMethod)
			GStudy.EnvirData.DCFRatioMethod = value
		End Set
	End Property

	<DefaultValue(3.0F), Category("Radon"), Description("RadonProgenyDCF")>
	Public Property RadonProgenyDCF As Single
		Get
			Return GStudy.EnvirData.RadonDCFPerM3pWLM
		End Get
		Set(ByVal value As Single)
			GStudy.EnvirData.RadonDCFPerM3pWLM = value
		End Set
	End Property

	''' <summary>
	''' The same enum round trip is used here, backed by EnvirData.UseGDLDRatio.
	''' </summary>
	<Category("Radon"), DefaultValue(0), Description("RadonDCFMethod"), TypeConverter(GetType(GlobalEnumConverter))>
	Public Property RadonDCFMethod As RadonDCFMethod
		Get
			Return CType(GStudy.EnvirData.UseGDLDRatio, RadonDCFMethod)
		End Get
		Set(ByVal value As RadonDCFMethod)
			GStudy.EnvirData.UseGDLDRatio = value
		End Set
	End Property

	<DefaultValue(9.0F), Category("Radon"), Description("RadonDCF")>
	Public Property RadonDCF As Single
		Get
			' Returns 0 when no environment data is loaded, so the grid can still draw the row.
			' The setter below skips the write in that case and otherwise writes straight through to EnvirData.
			If GStudy.EnvirData Is Nothing Then
				Return 0
			End If
			Return GStudy.EnvirData.RadonDCF
		End Get
		Set(value As Single)
			If GStudy.EnvirData Is Nothing Then Exit Property
			If value = -5 Then HandleRadonDcfReset()
			GStudy.EnvirData.RadonDCF = value
		End Set
	End Property

#End Region

	Private Sub HandleRadonDcfReset()

	End Sub

End Class

<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimRecirculation
	Inherits GlobalizedObject

	''' <summary>
	''' The SimulationAirflow category keeps the two recirculation rows apart from the heat and
	''' radon rows.
	''' </summary>
	<Category("SimulationAirflow"), DefaultValue(500), Description("RecirculatedAirwayLimit")>
	Public Property RecirculatedAirwayLimit As Integer
		Get
			' When mStudy is Nothing, the getter returns Nothing before reading GStudy, and an
			' Integer property turns that into 0, so the grid shows 0. The setter has no such
			' check and writes to GStudy directly.
			If mStudy Is Nothing Then Return Nothing
			Return GStudy.MaxRecirculatingAirPaths
		End Get
		Set(value As Integer)
			GStudy.MaxRecirculatingAirPaths = value
		End Set
	End Property

	<Category("SimulationAirflow"), DefaultValue("1"), Description("RecirculationLimitVolume")>
	Public Property RecirculationLimitVolume As String
		Get
			' For this String property the same early return gives a null reference, which the
			' grid shows as an empty value.
			If mStudy Is Nothing Then Return Nothing
			Return GStudy.MaxRecirculatingAirPathsVolume
		End Get
		Set(value As String)
			If IsNothing(value) AndAlso IsDBNull(value) Then Exit Property
			GStudy.MaxRecirculatingAirPathsVolume = value

		End Set
	End Property

End Class
End Namespace
