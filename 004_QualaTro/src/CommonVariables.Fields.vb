' Holds program-wide state as public module fields: display colours and sizes, airflow, heat,
' contaminant, radon and cost defaults, grid extents, and file-type strings. Any code can read or
' write these fields directly. Field initializers run once, in declaration order, when the module
' is first touched. Sub New then runs and derives the extension and file-dialog filter strings
' from ModelExtension. The gas-count and gas-index functions also branch on ModelExtension, so
' their results depend on what that constructor, or a later assignment, left in it.
Imports System.Drawing
Imports SharpDX.Direct3D9
Imports O2S.Components.PDFRender4NET
Imports hsenomogram

<HideModuleName()> Partial Public Module CommonVariables

    ''' <summary>
    ''' Stays empty until Sub New assigns it. Every extension and filter string below is derived
    ''' from it there, so assigning it later leaves those strings unchanged.
    ''' </summary>
    Public ModelExtension As String
    Public ModelExtensionUpperCase As String
    Public ModelExtensionLettersOnly As String
    Public ModelExtensionDialogFormat As String
    Public TemplateExtension As String
    Public TemplateExtensionDialogFormat As String
    Public ModelExtensionAllVisualFileTypes As String
    Public OpenFileTypes As String
    Public SaveFileTypes As String

    ''' <summary>
    ''' Runs once, after every field initializer. Example: with ModelExtension ".vsmx" the derived
    ''' strings become ".VSMX", "vsmx", "*.vsmx" and "*.vsmx;*.vst".
    ''' </summary>
    Sub New()
        ' TemplateExtension is ".vst" in both branches, so when this branch is taken the model and
        ' template extensions are the same string.
        If IsTunnelling Then
            ModelExtension = ".vst"
        Else
            ModelExtension = ".vsmx"
        End If

        ModelExtensionUpperCase = ModelExtension.ToUpper
        ' Replace removes every dot, not only the leading one, so ".vsmx" gives "vsmx".
        ModelExtensionLettersOnly = ModelExtension.Replace(".", "")
        ModelExtensionDialogFormat = "*" & ModelExtension
        TemplateExtension = ".vst"
        TemplateExtensionDialogFormat = "*" & TemplateExtension
        ' The semicolon joins two patterns into one filter entry, so a single choice in the dialog
        ' matches both model and template files.
        ModelExtensionAllVisualFileTypes = ModelExtensionDialogFormat & ";*" & TemplateExtension
        ' Uses the standard file-dialog Filter format, where description and pattern alternate,
        ' separated by "|". Five pairs result: model plus template, model only, "*.vmcx", template
        ' only, and all files. The resources supply only the description halves; the patterns are
        ' fixed here.
        OpenFileTypes = My.Resources.VentsimVisualFiles &
                         ModelExtensionAllVisualFileTypes & "|" &
                         My.Resources.VentsimVisualFiles &
                         ModelExtensionDialogFormat & "|" &
                         My.Resources.VentsimTunnellingFiles &
                         "*.vmcx|" &
                         My.Resources.VentsimVisualTemplateFile &
                         TemplateExtensionDialogFormat & "|" &
                         My.Resources.AllFiles &
                         "(*.*)|*.*"
        ' Offers only two pairs, model files and "*.txt". The template and "*.vmcx" patterns from
        ' OpenFileTypes are not offered for saving.
        SaveFileTypes = My.Resources.VentsimVisualFiles & ModelExtensionDialogFormat & "|" &
                        My.Resources.TextFile & "*.txt"

        ' These assignments are made in the constructor body, so they take effect after all field
        ' initializers have run.
        HVACModel = False
        ClipElevationDistance = 20
    End Sub

    ''' <summary>
    ''' _elevationAboveSeaLevel starts at this constant. Because it is a Const, a Single field
    ''' holding it compares exactly equal to it.
    ''' </summary>
    Public Const resetFlag As Single = -999999
    Public Const IndexOfGasesPropertyCategory As Integer = 1000

    ''' <summary>
    ''' Holds the signs (1, -1, -1). The value is built as a vectordbl3 and converted through CType
    ''' to a single-precision SharpDX.Vector3 at initialization.
    ''' </summary>
    Private m_CoordSystem As SharpDX.Vector3 = CType(New vectordbl3(1, -1, -1), SharpDX.Vector3)

    Public OldGridNorthDirection As Direction
    Public selectedAirway As Integer
    ''' <summary>
    ''' Has no initializer, so it is Nothing until assigned; reading its Length before then throws.
    ''' </summary>
    Public selectedAirways() As Integer
    Public _currentStageModified As Boolean = False
    ''' <summary>
    ''' Nothing assigned to a DateTime gives DateTime.MinValue, not a null, so an unset start must
    ''' be detected by comparing with that value.
    ''' </summary>
    Public gDynaSimStart As DateTime = Nothing
    Public gDynaSimStartReset As DateTime = Nothing

    Public Const gStdDensity As Single = 1.2206861F
    Public Const HigherDieselCalorificContent As Single = 38578
    Public Const AverageLatentHeatOfEvaporation As Single = 2450
    Public Const MaximumCalculableAutoShockFactor As Single = 2.5F

    Public EffectiveNormalTemp As New NormalTempEffective
    Public EffectiveBasicTemp As New BasicTempEffective
    Public uV() As TypeUnits
    ''' <summary>
    ''' VB declares arrays by upper bound, so this allocates 2101 elements, indices 0 through 2100,
    ''' when the module initializes.
    ''' </summary>
    Public gSensorVals(2100) As TypeSensorValue
    Public gFileDecimalChar As String
    Public gfileCommaChar As String
    Public gVBLF As String
    Public gVBTAB As String
    Public gVBCR As String
    Private m_AnimationSpeed As Integer
    Public VMaths As New Maths
    Public gUniqueNumber As Integer
    Public gMenuSave As MainFormMenuSettings
    Public DefaultgWindow As New gWindowDefaults
    Public BackGroundTexture As Texture
    Public PrintWhiteBackGround As Boolean
    Public AntiAliasingQuality As TypeAntiAlias
    Public PointOfFocus As Boolean
    Public MaxFrameRateActive As Integer
    Public MaxFrameRateInActive As Integer
    Public ShowThickLines As Boolean
    Public HiddenFace As Boolean
    Public RotationDamping As Boolean
    Public RotationDampingAmount As Single = 60
    Public HideTextWhileRotating As Boolean
    Public ShowOrientationArrows As Boolean = True
    Public OrientationArrowBufferUpdateRequired As Boolean = True
    Public EnableTexturedAirways As Boolean = True
    Public AirwayShapeQuality As TypeAirwayShapeQuality
    Public DirectLightingBrightness As Single
    Public AngledLightingBrightness As Single
    Public AngledLightingAngle As Single
    Public ConvertContourTolerance As Single
    Public MaximumNodes As Integer
    Public ScaleBoxedText As Single
    Public jacobian As Integer
    Public IconResistanceText As Boolean
    Public IconHeatText As Boolean
    Public IconRefugeBayText As Boolean
    Public IconFanText As Boolean
    Public ScaleTextRelative As Boolean
    Public TextAirwayPosition As Boolean
    Public TextAirwayPositionScale As Integer = 60
    Public textinfront As Single
    Public TextTransparent As Boolean = True
    Public TextFont As String
    Public FontResolution As Integer
    Public FontBorder As Boolean = True
    Public TextBoxToFront As Boolean
    Public RefreshEditFormWithSelect As Boolean = True
    Public DefaultScreenCursorMode As DefaultScreenModeCursorType = DefaultScreenModeCursorType.zoom
    Public _useGasDensities As Boolean
    Public _IncludeH2OInGasBalance As Boolean
    ''' <summary>
    ''' Enum.GetName returns the member's own name, so the default names are "HCN" and "SIL". They
    ''' are ordinary strings afterwards and can be replaced without touching gasNames.
    ''' </summary>
    Public CustomisableGasName_HCN As String = [Enum].GetName(GetType(gasNames), gasNames.HCN)
    Public CustomisableGasName_SIL As String = [Enum].GetName(GetType(gasNames), gasNames.SIL)
    Public TexturedAirwaysBaseScalingValue As Single = 80
    Public DefaultIconPictures As New clsIcons
    ''' <summary>
    ''' ReadOnly fixes only the reference. The list itself stays shared and mutable, so callers add,
    ''' remove or clear items instead of assigning a new list.
    ''' </summary>
    Public ReadOnly ExpandedErrorsAndWarnings As New List(Of Integer)
    Public FanPowerText As Boolean
    ''' <summary>
    ''' FromArgb with three arguments always gives an opaque colour (alpha 255).
    ''' </summary>
    Private m_MibeviaBlue As Color = Color.FromArgb(0, 5, 66)
    Public gAntiAliasFail As Boolean = False
    ''' <summary>
    ''' The colour is chosen once, at initialization. IsTunnelling is declared further down, so its
    ''' initializer has not yet run here and this reads whatever the field holds at this moment.
    ''' Changing IsTunnelling later does not recolour this field; _grid below follows the same rule.
    ''' </summary>
    Public ColourBackTop As Color = If(IsTunnelling, MibeviaBlue, Color.LightSteelBlue)
    Public ColourBackBottom As Color = Color.Black
    Public BackgroundPictureType As Integer
    Public BackgroundPictureTinting As Boolean = True
    ''' <summary>
    ''' With four arguments, FromArgb takes alpha first, so this sheet colour is partly transparent
    ''' (alpha 150 of 255).
    ''' </summary>
    Public _gridSheet As Color = Color.FromArgb(150, 15, 15, 30)
    ''' <summary>
    ''' Uses the same one-time If rule as ColourBackTop. The non-tunnelling colour passes alpha 255
    ''' explicitly, so it is fully opaque.
    ''' </summary>
    Public _grid As Color = If(IsTunnelling, Color.MidnightBlue, Color.FromArgb(255, 188, 188, 188))
    Public _datafrontColour As Color = Color.Yellow
    Public _dataBackColour As Color = Color.Black
    Public _dataBorderColour As Color = Color.Black
    Public _databoxColourSetting As TypeDataboxColour = TypeDataboxColour.FromSettings
    Public _ColourTextAirway As Color = Color.White
    Public _ColourTextNode As Color = Color.White
    Public _ColourTextData As Color = Color.White
    Public _ColourTextBackground As Color
    Public _IconBorderColour As Color = Color.Gold
    Public _SelectionColour As Color = Color.White
    Public _AirwayDrawingGuideColour As Color = Color.White
    Public _Brightness As Single = 1
    Public _View3D As TypeView3D = TypeView3D.perspective
    Public _TextureExtend As Boolean = True
    Public _textDataSize As Single = 12
    Public _textNodeSize As Single = 12
    Public _textBranchSize As Single = 12
    Public _textGridSize As Single = 8
    Public _NodeSize As Single = 10
    Public _ArrowSize As Single = 10
    Public _IconSize As Single = 10
    Public _MaximumIconSize As Single = 20
    Public _ScaleAirway As Single = 1
    Public viewScale As Single = 1
    Public _IconTransparency As Boolean = True
    Public HideExcludedIcon As Boolean = False
    Public FreezeIconAnimation As Boolean = False
    Public _customResistanceShow As Single = 0
    Public drawMethod As Integer = 0
    Public VentlogBackColour As Color = Color.Green
    Public VentlogTextColour As Color = Color.Yellow
    Public DynamicScriptsBackColour As Color = Color.Blue
    Public DynamicScriptsTextColour As Color = Color.Yellow
    Public LabelColorGradient As Boolean = True
    Public NorthArrowColour As Color = Color.Blue
    Public EastArrowColour As Color = Color.Green
    Public UpArrowColour As Color = Color.Red
    Public VisibilityLayoutSetting As Integer = 0
    Private m_CursorScaling As Single
    Private m_MenuNoFlowR As Boolean = False
    Public _menuDataPos As Integer
    Public _FanLoss As Single = 0
    Public _useGradientSolver As Boolean = True
    Public _allowableAirError As Single = 0.01F
    Public _maximumResistance As Double = 100000000.0
    Public _zeroairflow As Single = 0.1F
    Public _simulateCompressible As Boolean = True
    Public _autosim As Boolean = True
    Public _iterations As Integer = 500
    Public _AdjDensPresetR As Boolean = True
    Public _AdjDensPresetK As Boolean = True
    Public _ignoreMeshSurface As Boolean = False
    Public _waterSuspensionLower As Single = 7
    Public _waterSuspensionUpper As Single = 12
    Public _waterSuspensionChecking As Boolean = False
    Public _WaterSuspensionCarryCondensate As Boolean = False
    Public _WaterSuspensionAdjustDensityForCarriedCondensate As Boolean = False
    Public _warnOnDirectionChange As Boolean = False
    Public _FanReversePFraction As Single = 0.5F
    Public _FanReverseQFraction As Single = 0.5F
    Public _ShockLossType As ShockLoss = ShockLoss.ShockFactor
    Public _UseNVP As Boolean = True
    Public backupNVP As Boolean
    Public backupComressible As Boolean
    Public _maximumVelocityPressure As Single = 5000
    Public _fuseTolerance As Single = 0
    Public _velocityPressures As typeVP = typeVP.auto
    Public _meshFan As Boolean = True
    Public _meshSurface As Boolean = True
    Public _BBH As Single = 1.0E+9F
    Public _convergenceLimit As Single = 50
    Public _waterSuspensionLength As Single = 100
    Public _GradientSolverrQTolerance As Single = 1.0E-7F
    Public _useMassFlow As Boolean = False
    Public UseOldEditPropertiesDisplay As Boolean = False
    ''' <summary>
    ''' CType converts an empty string to TypeStringFileSafe once, when the module initializes.
    ''' </summary>
    Public FanIdentifierTableSorting As TypeStringFileSafe = CType("", TypeStringFileSafe)
    Public _AutoRegulatorFlowRateAccuracy As Single = 2
    Public _AutoRegulatorFlowRateMinimumAbsoluteTolerance As Single = 0.2F
    Public UseRoughness As Boolean = False
    Public _dynamicMaxDivisions As Integer = 10
    Public _diffusion As Boolean = False
    Public _dynamicPause As Integer = 0
    Public _dynamicTimeInterval As Double = 1
    Public _AirflowSimulationFrequency As Integer = 10
    Public _dynamicLogFrequency As Integer = 1
    Public _dynamicScreenUpdateFrequency As Integer = 10
    Public _logLimit As Integer = 50000
    Public MaxPressure As Double = 70000
    Public RunInitialGasSimulation As Boolean = False
    Public MultiGoalSeekJacobianRebuildPeriod As Integer = 40
    ''' <summary>
    ''' Created empty at initialization, so it is not Nothing unless reassigned. Unlike
    ''' ExpandedErrorsAndWarnings it is not ReadOnly, so the whole list can be swapped.
    ''' </summary>
    Public SensitivityDisplayOption As New List(Of Integer)
    Public _airflowConfidenceMaximumPerturbation As Single = 0.33F
    Public _airflowConfidenceTrials As Integer = 100
    Public _dynamicSimPeriod As Single = 3600
    Public _alwaysResetNetwork As Boolean = False
    Public defContamTime As Single
    Public _HeatSimNotUpToDate As Integer = -1
    Public _SmoothingFactor As Integer = 10
    Public _SmoothGraphs As Boolean = True
    Public WetnessFractionDefault As Single = 0.15F
    Public _DieselLoadFactor As Single = 1
    Private m_DieselEmmision As Single = 0.1F
    Public _rockDensity As Double = 2700
    Public _rockThermalConductivity As Double = 2
    Public _rockSpecificHeat As Double = 790
    Public _baseKpa As Double = 101.325
    Public _SearchDepth As Integer = 50
    Public _STEL As Single = 200
    Public _TWA As Single = 35
    Public _SmokeFactor As Single = 1.4F
    Public _Climb As Single = 350
    Public _Walk As Single = 3500
    Public _MaxDistanceEscapeRouteSearch As Single = 2000
    Public _WeightFactorForPreferredEscapeRoutes As Single = 200
    Public _RefugeBayCoverageDistance As Single = 500
    Public _DefaultRefugeBayWorkerCapacity As Integer = 20
    Public _noOfHeatSensitivityTrials As Integer = 30
    Public ClothingThermalResistance As Single = 0.55F
    Public ClothingVaporPermeationEfficiency As Single = 0.45F
    Public TWLCoreTemperatureMinimum As Single = 37.6F
    Public TWLCoreTemperatureMaximum As Single = 39.5F
    Public TWLUseAlternateMethod As Boolean = False
    Public UseWetnessFractionNonSplitMethod As Boolean = False
    Public _dynamicMaxIncrement As Integer = 60
    Public _DynamicAirMaxIterations As Integer = 50
    Public _DynamicAirAllowableError As Single = 0.01F
    Public ColorsUpdated As Boolean = False
    Public gSaveDynaDataFlag As Integer = 0
    Public gSaveFlywheelDataFlag As Integer = 0
    Public gRelockStageAfterStageChange As Integer = 0
    Public _DisableAutoSimulationOnAllModels As Boolean
    ''' <summary>
    ''' The drive-size defaults agree only through their literals: 5 × 5 gives _Area 25, and 2 × (5
    ''' + 5) gives _perimeter 20. Nothing here recomputes them, so changing _Width or _Height alone
    ''' leaves the area and perimeter at these values.
    ''' </summary>
    Public _Width As Single = 5
    Public _Height As Single = 5
    ''' <summary>
    ''' Not tied to _Area. The area literal follows the square width and height, not this diameter.
    ''' </summary>
    Public _Diameter As Single = 3
    Public _DriveShape As DRIVESHAPE = DRIVESHAPE.Square
    Public _Area As Single = 25
    Public _perimeter As Single = 20
    Public _OneWayFlowBackResistance As Single = 100
    Public _KFactor As Single = 0.012F
    Public _Roughness As Single = 0.3F
    Public _RoughnessShaft As Single = 0.03F
    Public _KFactorShaft As Single = 0.005F
    Public _KFactorType As Short = 0
    Public _FanFixTotalEfficiency As Single = 80
    Public _LayerPrimary As Short = 0
    Public _LayerSecondary As Short = 0
    Public _InheritLayersConvertCentrelines As Boolean
    Public _InheritStagesConvertCentrelines As Boolean
    Public _AirTypeDefault As Short = 0
    Public _MotorEfficiency As Single = 95
    Public _FanRecommendationFactor As Single = 0.95F
    Public _EnforceFanPressureCurveMethod As TypeFanPressureEnforce = TypeFanPressureEnforce.AllowMixedPressureCurveUse
    Public _MaximumAllowableFixedLength As Single = 500
    Public _BlockToolSetting As Integer = 1
    Public _MaxAllowableDensityVariationPercentage As Single = 5
    Public _defContamAmount As Single = 100
    Public _ContaminantDecay As Single = 0
    Public _defContamUnit As String = ""
    Public _defContamThreshHold As Single = 1
    Public DynamicContaminantExplosiveFillFactor As Single
    Public _ContaminantYieldRatio As Single = 0.015F
    Public _ContaminantDensity As Single = 1.2F
    Public _InitialContaminantSourceMass As Double = 100
    Public _equivalenceRatioShift As Single = 1
    Public _residualHeat As Single = 0.2F
    Public _fireCombustionEfficiency As Single = 1
    Public _maxO2 As Single = 0.15F
    Public _minO2 As Single = 0.05F
    Public _SkinThickness As Single = 0.1F
    Public _AbsorbtivityAge As Single = 60
    Public _MaxMoistureReleaseRate As Single = 0.1F
    Public _CriticalVelocityFireHRR As Single = 5000
    Public _dieselNOxYield As Single = 9.2F
    Public _dieselCOYield As Single = 3.5F
    Public _dieselCO2Yield As Single = 700
    Public _dieselO2Consumed As Single = 780
    Public _DieselFlowRequirement As Single = 0.06F
    Public _DPMDecay As Single = 0
    Public __dieselNO2NOx As Single = 5
    Public _diffusionGas As Single
    Public _diffusionContaminant As Single
    Public _dustDensity As Single = 2000
    Public _dustSize As Single = 3.5F
    Public Const DoseConversionFactorICRP2017 As Single = 3
    Public Const DoseConversionFactorIAEASSG91 As Single = 9
    Public _radonYrHours As Integer = 2040
    Public _radonError As Single = 0.003F
    Public _IncludeRadonDecay As Boolean = True
    Public _SetRadonEquilibriumFactor As Single = 0
    Public _DoseCalculatedFrom As RadonDoseCalculatedFrom = RadonDoseCalculatedFrom.Progeny
    Public _RadonProgenyDCFMethod As RadonProgenyDCFMethod = RadonProgenyDCFMethod.ICRP2017
    Public _RadonDCFMethod As RadonDCFMethod = RadonDCFMethod.IAEASSG91
    ''' <summary>
    ''' These defaults repeat the Const values as literals. _RadonProgenyDCF 3 matches
    ''' DoseConversionFactorICRP2017, the default progeny method, and _RadonDCF 9 matches
    ''' DoseConversionFactorIAEASSG91, the default radon method. Changing a constant does not update
    ''' these fields.
    ''' </summary>
    Public _RadonProgenyDCF As Single = 3
    Public _RadonDCF As Single = 9
    Public _UseIsentropicCompressionForCavingBlast As Boolean = False
    Public _SurfaceTempAdjust As Boolean = True
    Public UseMultiGoalSeek As Boolean = False
    Private m_NetworkAirDensity As Single = 1.2F
    Private m_StandardAirDensity As Single = 1.2F
    Public _BaseWb As Single = 20
    Public _BaseDb As Single = 30
    Public _BaseRelativeHumidity As Single = -1
    ''' <summary>
    ''' This literal equals the Single 0.025 widened to Double, so it compares exactly equal to a
    ''' Single 0.025 converted to Double.
    ''' </summary>
    Public _gStep As Double = 0.02500000037252903
    Public _surfaceElevation As Double = 100
    Private m_SurfaceRockTemp As Double
    Public _WetnessFraction As Single = 0.15F
    Public _surfaceDensity As Single = 1.2F
    Public _lapseRate As Single = 6.4F
    ''' <summary>
    ''' Starts at the resetFlag sentinel, which is fixed at compile time because resetFlag is a
    ''' Const.
    ''' </summary>
    Public _elevationAboveSeaLevel As Single = resetFlag
    Public _airwayAge As Single = 5
    Public _CurrentYear As Single = 0
    ''' <summary>
    ''' All eight climate bounds here and below start at -9999, a different marker from resetFlag,
    ''' so checks for these fields must test against -9999.
    ''' </summary>
    Public _flyDBMin As Single = -9999
    Public _flyDBMax As Single = -9999
    Public _flyWBMin As Single = -9999
    Public _flyWBMax As Single = -9999
    Public _nightTimeVariance As Single = 10
    Public _winterDB As Single = -9999
    Public _summerDB As Single = -9999
    Public _winterWB As Single = -9999
    Public _summerWB As Single = -9999
    Public _cycleTime As Single = 24
    Public _warmestMonth As Months = Months.August
    Public CopyFlyToStandard As Boolean
    Public _heatItterations As Single = 100
    Public _massFlowLimit As Single = 0.1F
    Public _temperatureAccuracy As Single = 0.1F
    Public _TemperatureLimit As Single = 100
    Public _TemperatureMinimumLimit As Single = -100
    Public _HeatRecirculation As Boolean = False
    Public _WatertoDiesel As Single = 5
    Public _HeatMax As Single = 100000
    ''' <summary>
    ''' The default division range runs from 4 to 20. Nothing here keeps _HeatDivisionsMin at or
    ''' below this maximum when either value is changed.
    ''' </summary>
    Public _HeatDivisionsMax As Integer = 20
    Public _HeatDivisionsMin As Integer = 4
    Public _heatTransferFactor As Single = 0.5F
    Public _COP As Single = 3.5F
    Public _MaxHeatSimLength As Single = 50
    Public _AirToAirHeaterTolerance As Single = 1
    Public _multiIteration As Integer = 1
    Public _includeDuctAirwayHeatTransfer As Boolean = True
    Public _includeWaterwayToAirwayHeatTransfer As Boolean = True
    Public _includeConveyorToAirwayHeatTransfer As Boolean = True
    Public _DieselEfficiency As Single = 0.35F
    Public _ElectricVehicleEfficiency As Single = 0.95F
    Public _ElectricVehicleLatentHeatFactor As Single = 0.5F
    Public _LimitingWetBulbTemperature As Single = 28.5F
    Public _BatteryChargingEfficiency As Single = 0.8F
    Public _FogCarryingMaximumCapacity As Single = 1000
    Public _CostVarDrive As Single = 130
    ''' <summary>
    ''' Raise costs start at -1, whereas the drive and shaft entries beside them start at positive
    ''' amounts.
    ''' </summary>
    Public _CostVarRaise As Single = -1
    Public _CostVarShaft As Single = 250
    Public _CostFixDrive As Single = 800
    Public _CostFixedRaise As Single = -1
    Public _CostFixedShaft As Single = 1600
    Public _MineLife As Single = 5
    Public _NPV As Single = 10
    Public _CostCapexFanPower As Single = 1000
    Public _PowerCost As Single = 0.1F
    Public _ElectricityCarbonIntensity As Single = 531
    Public _BaselineCO2eEmissions As Single = 100000
    Public _CO2ePricePerTonExceedance As Single = 35
    Public _CO2eToCH4Ratio As Single = 28
    Public _RegenerativeThermalOxidizerEfficiency As Single = 70
    Public _RegenerativeThermalOxidizerMinimumCH4Concentration As Single = 0.3F
    Public _RegenerativeThermalOxidizerMaximumCH4Concentration As Single = 1.25F
    Public _FlaringEfficiency As Single = 95
    Public _FlaringMinimumCH4Concentration As Single = 15
    Public _FlaringMaximumCH4Concentration As Single = 100
    Public _StorageEfficiency As Single = 95
    Public recirculatedAirwayLimit As Integer = 500
    Public _recirculationMinQRatio As Single = 0.1F
    Public _recirculationMinQValue As Single = 1
    ''' <summary>
    ''' Nothing for a Structure gives a value whose fields are all zero, not a null reference, so
    ''' reading mineSummary's fields never throws.
    ''' </summary>
    Public mineSummary As MineSummaryType = Nothing
    Public currentFileVersionNumber As Single
    Public desWikImperial As Integer
    Public desWikImperialCoord As Integer
    Public desWikImperialSize As Integer
    Public desWikImperialShape As Integer
    ''' <summary>
    ''' These R-suffixed Booleans mirror MainFormMenuSettings members by name. m_MenuNoFlowR above
    ''' covers menuNoFlow, while menuExclude has no matching field in this module.
    ''' </summary>
    Public _menuInterceptR As Boolean
    Public _menuLockTargetR As Boolean
    Public _menuReferenceLockR As Boolean
    Public _menuSelectTransparencyR As Boolean
    Public _menuVerticalR As Boolean
    Public _autogrid As Boolean = True
    Public _GridSpacing As Single = 50
    ''' <summary>
    ''' Each centre coordinate of 500 is half of the matching default model size of 1000 below.
    ''' </summary>
    Public _CoordCenterX As Double = 500
    Public _CoordCenterY As Double = 500
    Public _CoordCenterZ As Double = 500
    Public _LevelRange As Single = 10
    Public _ModelSizeX As Single = 1000
    Public _ModelSizeY As Single = 1000
    Public _ModelSizeZ As Single = 1000
    Private m_GridTypeIndex As Integer
    Private m_GridNorthIndex As Integer
    Public RegenerateRoomGraphics As Boolean
    Public RegenerateDoorGraphics As Boolean
    Public OldTruncate As vectordbl3
    Private m_Truncate As vectordbl3 = Nothing
    Public _MaintainVSim48ShockTreatment As Boolean = False
    ''' <summary>
    ''' Each helper object here is constructed once, at module initialization. Every caller shares
    ''' that single instance.
    ''' </summary>
    Public HeatCalcs As New HeatCalculations
    Public VCoolTWL As New CoolingTWL
    Public VCoolACP As New CoolingACP2
    Private m_UnitType As unitnameEnum = unitnameEnum.SI_Metric
    Public ColorSpectrum As New DefaultColorSpectrum
    Private m_GlobalCurrency As String
    Public _StrictFrictionFactorMode As Boolean = False
    Public _StrictFixedFlowMode As Boolean = False
    Public VoltSim As Boolean = True
    ''' <summary>
    ''' Sub New, ColourBackTop and _grid read this only while the module initializes. Assigning it
    ''' afterwards changes none of the values they derived.
    ''' </summary>
    Public IsTunnelling As Boolean = False
    Public HVAC As Boolean = False
    Private m_HVACModel As Boolean
    Public HVACGlobalSizingFactor As Single = 1
    Public HVACGlobalSizingFactor2 As Single = 1
    Public DemoMode As Boolean = False
    Public VentSimLite As Boolean = False
    Public Safety_HQ As Boolean = False
    Public VentSimConnectViewer As Boolean = False
    Public _DefaultRoomHeight As Single = 2.4F
    Public _CurrentFloorHeight As Single = 0
    Public _HVACAutoDuctOffset As Single = 0.5F
    Public _HVACDuctDrawAngleSnapTolerance As Single = 5
    Public _WallLengthSnap As Single = 0.01F
    Public _WallLengthDecimalPlaces As Integer = 2
    Private m_TransparencyDimming As Single = 0.15F
    Private m_ClipElevationDistance As Single
    Private m_DirectoryRaw1 As String = ""
    Private m_DirectoryRaw2 As String = ""
    Private m_DirectoryRaw3 As String
    Public _gcImageDirectoryRaw As String = ""
    Private m_DirectoryRaw4 As String = ""
    Private m_DirectoryRaw5 As String = ""
    Private m_DirectoryRaw6 As String = ""
    Private m_DirectoryRaw7 As String = ""
    Private m_DirectoryRaw8 As String = ""

    ''' <summary>
    ''' Enum.GetValues counts every declared member of gasNames. Example: for N members this returns
    ''' N when ModelExtension is ".vsmx" or ".vst", and N - 1 for any other value. An unset
    ''' ModelExtension gives N - 1 too, because Nothing matches neither case.
    ''' </summary>
    Public Function GetNumberOfSimulableGases() As Integer
        Dim includeSaturationGases As Boolean = False
        Select Case ModelExtension

            Case ".vsmx", ".vst"
                ' VentSim or VentSim Design
                includeSaturationGases = True

        End Select

        ' Every gas of gasNames; without the saturation gas (H2O, the last) one fewer.
        Return [Enum].GetValues(GetType(gasNames)).Length - If(includeSaturationGases, 0, 1)

    End Function

    ''' <summary>
    ''' Delegates directly, so this always returns the same count as GetNumberOfSimulableGases and
    ''' follows the same ModelExtension rule.
    ''' </summary>
    Public Function GetNumberOfSimulableGasesWithVolumeAndMassProperties() As Integer

        Return GetNumberOfSimulableGases()

    End Function

    ''' <summary>
    ''' Returns gasNames.SIL converted to Integer for the two recognised extensions, and 0 for any
    ''' other ModelExtension.
    ''' </summary>
    Public Function GetIndexOfSiliconConcentration() As Integer

        Dim index As Integer = 0
        Select Case ModelExtension

            Case ".vsmx", ".vst"
                index = gasNames.SIL

        End Select

        Return index

    End Function

    ''' <summary>
    ''' Follows the same pattern as GetIndexOfSiliconConcentration: gasNames.HCN as an Integer for
    ''' ".vsmx" or ".vst", otherwise 0.
    ''' </summary>
    Public Function GetIndexOfHCNConcentration() As Integer

        Dim index As Integer = 0
        Select Case ModelExtension

            Case ".vsmx", ".vst"
                index = gasNames.HCN

        End Select

        Return index


    End Function

    Public Function GetIndexOfHCNVolumeFlow() As Integer

        Dim index As Integer = 0
        Select Case ModelExtension

            Case ".vsmx", ".vst"
                index = 0

        End Select

        Return index

    End Function

    Public Function GetIndexOfHCNMassFlow() As Integer

        Dim index As Integer = 0
        Select Case ModelExtension

            Case ".vsmx", ".vst"
                index = 0

        End Select

        Return index

    End Function

    ''' <summary>
    ''' A reference type, so DefaultgWindow is one shared instance and changes made through any
    ''' reference are seen everywhere. Its fields start as False and 0.
    ''' </summary>
    Public Class gWindowDefaults
        Public VColourTransparencyFlag As Boolean
        Public VColourTransparencyOpaque As Integer
        Public displayShowAllTextData As Boolean
        Public displayShowAllNodeData As Boolean
        Public displayShowAllArrowData As Boolean
        Public displayShowAllLiveData As Boolean
        Public displayLimit As Boolean
    End Class

    ''' <summary>
    ''' A value type, so assigning gMenuSave to a variable copies all seven flags, and changes to
    ''' the copy do not reach gMenuSave.
    ''' </summary>
    Public Structure MainFormMenuSettings
        Public menuVertical As Boolean
        Public menuLockTarget As Boolean
        Public menuIntercept As Boolean
        Public menuNoFlow As Boolean
        Public menuSelectTransparency As Boolean
        Public menuReferenceLock As Boolean
        Public menuExclude As Boolean
    End Structure

    ''' <summary>
    ''' Each field is an independent Single. Nothing here derives annualPowerTotal or
    ''' powerEfficiency from the other fields.
    ''' </summary>
    Public Structure MineSummaryType
        Public mineResistance As Single
        Public mineResistanceWithDuct As Single
        Public airFlow As Single
        Public annualCost As Single
        Public annualPowerAir As Single
        Public annualPowerTotal As Single
        Public powerEfficiency As Single
    End Structure

End Module
