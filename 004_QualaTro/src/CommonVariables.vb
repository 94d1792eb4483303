' Gathers a large set of public fields into one class, then supplies a family of small comparers
' and a structure used when ordering collections. CommonCopy carries no logic of its own. Every
' field is read and written directly by whatever code holds an instance, and nothing here checks
' ranges or keeps related fields consistent with each other. The comparers in the SortCustom
' namespace each return a negative, zero or positive result for a pair of values. Most of them
' implement IComparer(Of T) so they can be handed to List.Sort or Array.Sort; two expose only a
' Compare function. GraphicsConduitTextureSort pairs an index with a texture ID and is the element
' type ordered by IndexSortByTextureID.
Imports QualaTro.CustomExtensions
Imports System
Imports System.IO
Imports System.Reflection.Emit
Imports System.Drawing
Imports ZeroFormatter.Formatters
Imports ZeroFormatter
Imports System.Runtime.InteropServices
Imports SharpDX.Direct3D9
Imports QualaTro.SortCustom


''' <summary>
''' Fields are grouped only by regions and banner comments. A new instance holds the .NET defaults
''' until other code assigns them: 0 for numbers, False for flags, Nothing for arrays, strings and
''' object fields, and Color.Empty for colour fields. A reader must not assume any field starts with
''' a meaningful value.
''' </summary>
Public Class CommonCopy
    ''' <summary>
    ''' A single index kept next to the selectedAirways array. They start as 0 and Nothing
    ''' respectively, and nothing in the class ties one to the other.
    ''' </summary>
    Public selectedAirway As Integer
    Public selectedAirways() As Integer
    Public _currentStageModified As Boolean
    ''' <summary>
    ''' The array stays Nothing until some code allocates it, so indexing it on a fresh instance
    ''' throws a NullReferenceException.
    ''' </summary>
    Public uV() As TypeUnits 'Units Variables
    Private _unitSystem As Integer
    Public gUniqueNumber As Integer

    ''' <summary>
    ''' This is the only auto-implemented property among the members. VB generates a hidden
    ''' _AnimationSpeed backing field for it, so no other member of the class may be declared with
    ''' that name.
    ''' </summary>
    Public Property AnimationSpeed As Integer
    Public gMenuSave As MainFormMenuSettings

    Public DefaultgWindow As gWindowDefaults


    '================Graphic Settings ========================
    Public BackGroundTexture As Texture
    ''' <summary>
    ''' The Boolean flags in this block start as False and the Single and Integer values start as 0.
    ''' Code that reads them before any assignment gets those values rather than an error.
    ''' </summary>
    Public PrintWhiteBackGround As Boolean
    Public AntiAliasingQuality As TypeAntiAlias
    Public PointOfFocus As Boolean
    Public MaxFrameRateActive As Integer
    Public MaxFrameRateInActive As Integer
    Public ShowThickLines As Boolean
    Public TransparencyDimming As Single
    Public ClipElevationDistance As Single
    Public HiddenFace As Boolean
    Public RotationDamping As Boolean
    Public RotationDampingAmount As Single
    Public HideTextWhileRotating As Boolean
    Public ConvertContourTolerance As Single
    Public CursorScaling As Single
    Public MaximumNodes As Integer
    Public ScaleBoxedText As Single
    Public jacobian As Integer
    Public IconResistanceText As Boolean
    Public IconHeatText As Boolean
    Public IconRefugeBayText As Boolean
    Public IconFanText As Boolean
    Public ScaleTextRelative As Boolean
    Public TextAirwayPosition As Boolean
    Public TextAirwayPositionScale As Integer
    Public textinfront As Single
    Public TextTransparent As Boolean
    ''' <summary>
    ''' Unlike the value-type fields around it, TextFont is Nothing on a new instance, so calling a
    ''' member on it before assignment throws.
    ''' </summary>
    Public TextFont As String
    Public TextBoxToFront As Boolean

    Public _useGasDensities As Boolean
    Public _IncludeH2OInGasBalance As Boolean

    ''' <summary>
    ''' Both gas-name strings start as Nothing. In this class they are plain storage with no link to
    ''' any calculation.
    ''' </summary>
    Public CustomisableGasName_HCN As String
    Public CustomisableGasName_SIL As String

    Public gAntiAliasFail As Boolean

    ''' <summary>
    ''' The colour fields written with the full System.Drawing.Color name and those written as Color
    ''' below are the same type, through the System.Drawing import. Each starts as Color.Empty,
    ''' whose alpha is 0.
    ''' </summary>
    Public ColourBackTop As System.Drawing.Color
    Public ColourBackBottom As System.Drawing.Color
    Public BackgroundPictureType As Integer
    Public BackgroundPictureTinting As Boolean
    Public _gridSheet As Color
    Public _grid As Color
    Public _datafrontColour As Color
    Public _dataBackColour As Color
    Public _dataBorderColour As Color
    Public _databoxColourSetting As TypeDataboxColour
    Public _ColourTextAirway As Color
    Public _ColourTextNode As Color
    Public _ColourTextData As Color
    Public _ColourTextBackground As Color
    Public _SelectionColour As Color
    Public _IconBorderColour As Color
    Public _AirwayDrawingGuideColour As Color
    Public _Brightness As Single
    Public _View3D As Integer
    Public _TextureExtend As Boolean
    Public _textDataSize As Single
    Public _textNodeSize As Single
    Public _textBranchSize As Single
    Public _textGridSize As Single
    Public _NodeSize As Single
    Public _ArrowSize As Single
    Public _IconSize As Single
    Public _MaximumIconSize As Single
    Public _ScaleAirway As Single
    Public viewScale As Single
    Public _IconTransparency As Boolean
    Public HideExcludedIcon As Boolean
    Public FreezeIconAnimation As Boolean

    Public _customResistanceShow As Single
    Public drawMethod As Integer
    Public DefaultScreenCursorMode As DefaultScreenModeCursorType
    Public VentlogBackColour As Color
    Public VentlogTextColour As Color

    Public DynamicSensorBackColour As Color
    Public DynamicSensorTextColour As Color
    Public LabelColorGradient As Boolean 'Gradient for labels as in Fan labels

    '================Graphic Settings ========================

    Public _menuNoFlowR As Boolean
    Public NorthArrowColour As Color
    Public EastArrowColour As Color
    Public UpArrowColour As Color
    Public VisibilityLayoutSetting As Integer
    Public _menuDataPos As Integer
    Public _FanLoss As Single
    Public _useGradientSolver As Boolean
    Public _allowableAirError As Single
    ''' <summary>
    ''' _maximumResistance is a Double while most neighbouring limits are Single, so copying it into
    ''' a Single narrows the value.
    ''' </summary>
    Public _maximumResistance As Double
    Public _zeroairflow As Single
    Public _simulateCompressible As Boolean
    Public _autosim As Boolean
    Public _iterations As Integer
    Public _AdjDensPresetR As Boolean
    Public _AdjDensPresetK As Boolean
    Public _ignoreMeshSurface As Boolean
#Region "Water Suspension"
    Public _waterSuspensionLower As Single
    Public _waterSuspensionUpper As Single
    Public _waterSuspensionChecking As Boolean
    Public _WaterSuspensionCarryCondensate As Boolean
    Public _WaterSuspensionAdjustDensityForCarriedCondensate As Boolean
#End Region
    Public _warnOnDirectionChange As Boolean
    Public _FanReversePFraction As Single
    Public _FanReverseQFraction As Single
    Public _ShockLossType As ShockLoss

    Public _UseNVP As Boolean
    Public backupNVP As Boolean
    Public backupComressible As Boolean
    Public _maximumVelocityPressure As Single
    Public _fuseTolerance As Single

    Public _velocityPressures As typeVP

    Public _meshFan As Boolean
    Public _meshSurface As Boolean
    Public _BBH As Single
    Public _convergenceLimit As Single
    Public _waterSuspensionLength As Single
    Public _GradientSolverrQTolerance As Single
    Public _useMassFlow As Boolean


#Region "Dynamic Application-Settings"
    Public UseOldEditPropertiesDisplay As Boolean
    Public RefreshEditFormWithSelect As Boolean
    Public UseRoughness As Boolean
    Public _DisableAutoSimulationOnAllModels As Boolean
    Public _dynamicMaxDivisions As Integer
    Public _diffusion As Boolean
    Public _dynamicPause As Integer
    Public _dynamicTimeInterval As Double
    Public _AirflowSimulationFrequency As Integer
    Public _dynamicLogFrequency As Integer
    Public _dynamicScreenUpdateFrequency As Integer
    Public _logLimit As Integer
    Public MaxPressure As Double
    Public RunInitialGasSimulation As Boolean

    Public _airflowConfidenceMaximumPerturbation As Single
    Public _airflowConfidenceTrials As Integer
    Public _dynamicSimPeriod As Single
    Public defContamTime As Single

    Public _StrictFrictionFactorMode As Boolean
    Public _StrictFixedFlowMode As Boolean
    Public _AutoregulatorFlowRateAccuracy As Single
    Public _AutoRegulatorFlowRateMinimumAbsoluteTolerance As Single

    Public WetnessFractionDefault As Single

    Public _DieselLoadFactor As Single
    Public _dieselEmmision As Single


    Public _rockDensity As Double
    Public _rockThermalConductivity As Double
    Public _rockSpecificHeat As Double
    Public _baseKpa As Double 'Barometric
    Public _SearchDepth As Integer

    Public _STEL As Single
    Public _TWA As Single
    Public _SmokeFactor As Single
    Public _Climb As Single
    Public _Walk As Single
    Public _MaxDistanceEscapeRouteSearch As Single
    Public _WeightFactorForPreferredEscapeRoutes As Single
    Public _RefugeBayCoverageDistance As Single
    Public _DefaultRefugeBayWorkerCapacity As Integer


    '----------FLY-------
    Public _noOfHeatSensitivityTrials As Integer
    Public ClothingThermalResistance As Single
    Public ClothingVaporPermeationEfficiency As Single
    Public TWLCoreTemperatureMinimum As Single
    Public TWLCoreTemperatureMaximum As Single
    Public TWLUseAlternateMethod As Boolean
    Public UseWetnessFractionNonSplitMethod As Boolean

    Public _dynamicMaxIncrement As Integer


    Public _DynamicAirMaxIterations As Integer
    Public _DynamicAirAllowableError As Single


#End Region
    Public ColorsUpdated As Boolean
#Region "Age of Airway-Settings"
    Public _Width As Single
    Public _Height As Single
    Public _Diameter As Single
    Public _DriveShape As DRIVESHAPE
    Public _Area As Single
    Public _perimeter As Single
    Public _OneWayFlowBackResistance As Single
    Public _KFactor As Single
    Public _Roughness As Single
    Public _RoughnessShaft As Single
    Public _KFactorShaft As Single


    ''' <summary>
    ''' These members are Short, so they hold at most 32767. Assigning an Integer to them narrows,
    ''' and it fails at run time if the value is out of range.
    ''' </summary>
    Public _KFactorType As Short
    Public _FanFixTotalEfficiency As Single
    Public _LayerPrimary As Short
    Public _LayerSecondary As Short
    Public _AirTypeDefault As Short
    Public _MotorEfficiency As Single
    Public _FanRecommendationFactor As Single
    Public _EnforceFanPressureCurveMethod As TypeFanPressureEnforce

    Public _defContamAmount As Single
    Public _ContaminantDecay As Single
    Public _defContamUnit As String
    Public _defContamThreshHold As Single
#End Region

    Public DynamicContaminantExplosiveFillFactor As Single

    Public _equivalenceRatioShift As Single
    Public _residualHeat As Single
    Public _fireCombustionEfficiency As Single
    Public _maxO2 As Single
    Public _minO2 As Single
    Public _SkinThickness As Single
    Public _AbsorbtivityAge As Single
    Public _MaxMoistureReleaseRate As Single
    Public _AlwaysResetNetwork As Boolean
    Public _CriticalVelocityFireHRR As Single

    '======== System Variables from Version XX =========================
    Public _SmoothGraphs As Boolean
    Public _SmoothingFactor As Integer
    '======================================

    Public _dieselNOxYield As Single
    Public _dieselCOYield As Single
    Public _dieselCO2Yield As Single
    Public _dieselO2Consumed As Single
    Public _DieselFlowRequirement As Single
    Public _DPMDecay As Single
    Public __dieselNO2NOx As Single

#Region "Diffusion Parameters"
    Public _diffusionGas As Single
    Public _diffusionContaminant As Single

#End Region
#Region "Contaminants"
    Public _dustDensity As Single
    Public _dustSize As Single
    Public _radonYrHours As Integer
    Public _radonError As Single
    Public _IncludeRadonDecay As Boolean
    Public _SetRadonEquilibriumFactor As Single
    Public _DoseCalculatedFrom As RadonDoseCalculatedFrom
    Public _RadonProgenyDCFMethod As RadonProgenyDCFMethod
    Public _RadonDCFMethod As RadonDCFMethod
    Public _RadonProgenyDCF As Single
    Public _RadonDCF As Single
#End Region
    Public _UseIsentropicCompressionForCavingBlast As Boolean
    Public _SurfaceTempAdjust As Boolean


    ''' <summary>
    ''' stdnd is the one field in this block without a leading underscore. The prefix carries no
    ''' access meaning here, since every field in the block is Public.
    ''' </summary>
    Public stdnd As Single
    Public _stdad As Single
    Public _BaseWb As Single
    Public _BaseDb As Single
    Public _gStep As Double
    Public _surfaceElevation As Double
    Public _stemp As Double
    Public _WetnessFraction As Single
    Public _surfaceDensity As Single
    Public _lapseRate As Single

    Public _elevationAboveSeaLevel As Single
    Public _airwayAge As Single
    Public _CurrentYear As Single
    Public _flyDBMin As Single
    Public _flyDBMax As Single
    Public _flyWBMin As Single
    Public _flyWBMax As Single
    Public _nightTimeVariance As Single
    Public _winterDB As Single
    Public _summerDB As Single
    Public _winterWB As Single
    Public _summerWB As Single
    Public _cycleTime As Single
    Public _warmestMonth As Integer
    Public CopyFlyToStandard As Boolean
    Public _heatItterations As Single
    Public _massFlowLimit As Single
    Public _temperatureAccuracy As Single
    Public _TemperatureLimit As Single
    Public _TemperatureMinimumLimit As Single
    Public _AirToAirHeaterTolerance As Single
    Public _HeatRecirculation As Boolean
    Public _WatertoDiesel As Single

    Public _HeatMax As Single
    Public _HeatDivisionsMax As Integer
    Public _HeatDivisionsMin As Integer

    Public _heatTransferFactor As Single
    Public _COP As Single
    Public _MaxHeatSimLength As Single
    Public _multiIteration As Integer

    Public _includeDuctAirwayHeatTransfer As Boolean
    Public _includeWaterwayToAirwayHeatTransfer As Boolean
    Public _includeConveyorToAirwayHeatTransfer As Boolean

    Public _DieselEfficiency As Single
    Public _ElectricVehicleEfficiency As Single
    Public _ElectricVehicleLatentHeatFactor As Single
    Public _LimitingWetBulbTemperature As Single
    Public _BatteryChargingEfficiency As Single
    Public _FogCarryingMaximumCapacity As Single


    ' ========== VentFX ============================
    Public _CostVarDrive As Single
    Public _CostVarRaise As Single
    Public _CostVarShaft As Single
    Public _CostFixDrive As Single
    Public _CostFixedRaise As Single
    Public _CostFixedShaft As Single
    Public _MineLife As Single
    Public _NPV As Single
    Public _CostCapexFanPower As Single
    Public _PowerCost As Single

    '==============CoolingTWL Parameters =================
    Public _ElectricityCarbonIntensity As Single
    Public _BaselineCO2eEmissions As Single
    Public _CO2ePricePerTonExceedance As Single
    Public _CO2eToCH4Ratio As Single
    Public _RegenerativeThermalOxidizerEfficiency As Single
    Public _RegenerativeThermalOxidizerMinimumCH4Concentration As Single
    Public _RegenerativeThermalOxidizerMaximumCH4Concentration As Single
    Public _FlaringEfficiency As Single
    Public _FlaringMinimumCH4Concentration As Single
    Public _FlaringMaximumCH4Concentration As Single
    Public _StorageEfficiency As Single
    Public recirculatedAirwayLimit As Integer
    Public _recirculationMinQRatio As Single
    Public _recirculationMinQValue As Single


#Region "Mine Summary"
    Public mineSummary As MineSummaryType
#End Region
    Public currentFileVersionNumber As Single

#Region "Surface Databox Designation"
    Public desWikImperial As Integer
    Public desWikImperialCoord As Integer
    Public desWikImperialSize As Integer
    Public desWikImperialShape As Integer
#End Region
    Public _menuInterceptR As Boolean
    Public _menuLockTargetR As Boolean
    Public _menuReferenceLockR As Boolean

    Public _menuSelectTransparencyR As Boolean
    Public _menuVerticalR As Boolean
    Public _autogrid As Boolean
    Public _GridSpacing As Single
    ''' <summary>
    ''' The centre coordinates are Double while the model sizes after them are Single. Adding a size
    ''' to a centre therefore widens the Single to Double before the sum.
    ''' </summary>
    Public _CoordCenterX As Double
    Public _CoordCenterY As Double
    Public _CoordCenterZ As Double
    Public _LevelRange As Single
    Public _ModelSizeX As Single
    Public _ModelSizeY As Single
    Public _ModelSizeZ As Single
    Private LasSelectedRouteA As Integer
    Private LastSelectedRouteB As Integer
    Public Truncate As vectordbl3
    Public _MaintainVSim48ShockTreatment As Boolean
    Public HeatCalcs As HeatCalculations
    Public VCoolTWL As CoolingTWL
    Public VCoolACP As CoolingACP2

    Private _unitnames As unitnameEnum
    Public ColorSpectrum As DefaultColorSpectrum

    Private _Lastfile As String

    Public HVAC As Boolean

    Public _DefaultRoomHeight As Single
    Public _CurrentFloorHeight As Single
    Public _HVACAutoDuctOffset As Single
    Public _HVACGlobalSizingFactor As Single
    Public _HVACGlobalSizingFactor2 As Single
    Public _WallLengthSnap As Single
    Public _WallLengthDecimalPlaces As Integer

    Public ShowOrientationArrows As Boolean
    Public EnableTexturedAirways As Boolean
    Public AirwayShapeQuality As TypeAirwayShapeQuality
    Public DirectLightingBrightness As Single
    Public AngledLightingBrightness As Single
    Public AngledLightingAngle As Single
    Public TexturedAirwaysBaseScalingValue As Single
    '=================Current Design2 =================================
    Public _MaximumAllowableFixedLength As Single
    Public _BlockToolSetting As Integer
    Public _MaxAllowableDensityVariationPercentage As Single

    '=====================================================================

    Public Sub CopyCommon()
    End Sub

    Public Sub OverwriteCommon()
    End Sub

End Class

#Region "SortClasses"

Namespace SortCustom


    ''' <summary>
    ''' Passes y before x to DateTime.Compare, which reverses the usual order so the most recently
    ''' written entry sorts first. If x was written later than y, the call compares y's earlier time
    ''' with x's later one and returns a negative value, so x is placed ahead.
    ''' </summary>
    Public Class SystemInfoByDate
        Implements IComparer(Of FileSystemInfo)

        Public Function Compare(ByVal x As FileSystemInfo, ByVal y As FileSystemInfo) As Integer Implements IComparer(Of FileSystemInfo).Compare
            Return DateTime.Compare(y.LastWriteTime, x.LastWriteTime)
        End Function

    End Class

    ''' <summary>
    ''' Orders by Dimension first and consults Value only when the dimensions match, both ascending.
    ''' For example, (Dimension 1, Value 9) comes before (Dimension 2, Value 0), while (1, 9) comes
    ''' after (1, 4). Equal Dimension and equal Value return 0.
    ''' </summary>
    Public Class SortPoint4F_FullHiLow
        Implements IComparer(Of Point4F)

        Public Function Compare(ByVal x As Point4F, ByVal y As Point4F) As Integer Implements IComparer(Of Point4F).Compare

            If x.Dimension = y.Dimension Then
                If x.Value > y.Value Then
                    Return 1
                Else
                    If y.Value > x.Value Then
                        Return -1
                    Else
                        Return 0
                    End If
                End If
            Else
                If x.Dimension > y.Dimension Then
                    Return 1
                Else
                    If y.Dimension > x.Dimension Then
                        Return -1
                    Else
                        Return 0
                    End If
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Looks at Value alone, ascending, so entries of different Dimension interleave by Value. Ties
    ''' return 0, and because List.Sort and Array.Sort are not stable, tied entries may come out in
    ''' any order.
    ''' </summary>
    Public Class SortPoint4F
        Implements IComparer(Of Point4F)

        Public Function Compare(ByVal x As Point4F, ByVal y As Point4F) As Integer Implements IComparer(Of Point4F).Compare

            If x.Value > y.Value Then
                Return 1
            Else
                If y.Value > x.Value Then
                    Return -1
                Else
                    Return 0
                End If
            End If

        End Function

    End Class

    ''' <summary>
    ''' Sorts ascending by Y and ignores X and Z. The class does not implement IComparer(Of
    ''' Vector3), so it cannot be passed where that interface is expected. Its Compare does match
    ''' the Comparison(Of Vector3) signature and can be supplied with AddressOf.
    ''' </summary>
    Public Class SortVector3LoHi
        Public Function Compare(ByVal x As SharpDX.Vector3, ByVal y As SharpDX.Vector3) As Integer
            If x.Y > y.Y Then
                Return 1
            Else
                If y.Y > x.Y Then
                    Return -1
                Else
                    Return 0
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Compares the label texts with String.CompareTo, which is culture-sensitive, so the order
    ''' follows the current culture's rules rather than raw character codes. CompareTo is called on
    ''' x.Label.Text, so that text must not be Nothing.
    ''' </summary>
    Public Class SortSensorsByName
        Implements IComparer(Of TypeVentsimSensor)

        Public Function Compare(ByVal x As TypeVentsimSensor, ByVal y As TypeVentsimSensor) As Integer Implements IComparer(Of TypeVentsimSensor).Compare
            Return x.Label.Text.CompareTo(y.Label.Text)
        End Function

    End Class

    ''' <summary>
    ''' Sorts ascending by X only, through Single.CompareTo, which also gives NaN a fixed place
    ''' ahead of every number. Like SortVector3LoHi, it implements no interface and is used through
    ''' its Compare method directly.
    ''' </summary>
    Public Class SortVector3ByX

        Public Function Compare(ByVal x As SharpDX.Vector3, ByVal y As SharpDX.Vector3) As Integer
            Return x.X.CompareTo(y.X)
        End Function

    End Class

    ''' <summary>
    ''' Sorts ascending by Y with X ignored. The X values of points with equal Y have no influence
    ''' on their final order.
    ''' </summary>
    Public Class SortVectorDBL2
        Implements IComparer(Of vectordbl2)
        Public Function Compare(ByVal x As vectordbl2, ByVal y As vectordbl2) As Integer Implements IComparer(Of vectordbl2).Compare

            If x.Y > y.Y Then
                Return 1
            Else
                If y.Y > x.Y Then
                    Return -1
                Else
                    Return 0
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Applies the same rule as SortVectorDBL2 to a three-component value: only Y decides, and X
    ''' and Z are ignored. Any two values with equal Y compare as equal.
    ''' </summary>
    Public Class SortVectorDBL3_References
        Implements IComparer(Of vectordbl3)
        Public Function Compare(ByVal x As vectordbl3, ByVal y As vectordbl3) As Integer Implements IComparer(Of vectordbl3).Compare
            If x.Y > y.Y Then
                Return 1
            Else
                If y.Y > x.Y Then
                    Return -1
                Else
                    Return 0
                End If
            End If

        End Function
    End Class

    ''' <summary>
    ''' Sorts descending by Y, then ascending by X within equal Y. For example, (0,5), (3,2), (1,2)
    ''' sort to (0,5), (1,2), (3,2). Returning 1 when x.Y is smaller is what puts the larger Y
    ''' first.
    ''' </summary>
    Public Class SortPoints
        Implements IComparer(Of System.Drawing.Point)
        Public Function Compare(ByVal x As System.Drawing.Point, ByVal y As System.Drawing.Point) As Integer Implements IComparer(Of System.Drawing.Point).Compare
            If x.Y < y.Y Then
                Return 1
            Else
                If x.Y > y.Y Then
                    Return -1
                Else
                    Return x.X.CompareTo(y.X)
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Sorts descending by X, whatever the class name suggests. A smaller x.X returns 1, so a point
    ''' with X 2 follows one with X 7. Y is not considered, so equal X returns 0.
    ''' </summary>
    Public Class SortPoint2DbyX
        Implements IComparer(Of point2D)

        Public Function Compare(ByVal x As point2D, ByVal y As point2D) As Integer Implements IComparer(Of point2D).Compare
            If x.X < y.X Then
                Return 1
            Else
                If x.X > y.X Then
                    Return -1
                Else
                    Return 0
                End If

            End If
        End Function

    End Class

    ''' <summary>
    ''' Applies the same descending-by-X rule as SortPoint2DbyX to point3F values; Y and Z take no
    ''' part.
    ''' </summary>
    Public Class SortPoint3DbyX
        Implements IComparer(Of point3F)

        Public Function Compare(ByVal x As point3F, ByVal y As point3F) As Integer Implements IComparer(Of point3F).Compare
            If x.X < y.X Then
                Return 1
            Else
                If x.X > y.X Then
                    Return -1
                Else
                    Return 0
                End If

            End If
        End Function

    End Class

    ''' <summary>
    ''' Sorts descending by Y with ascending X as the tie-break, the same rule SortPoints applies to
    ''' integer points. X is compared with Single.CompareTo, so among points with equal Y a NaN X
    ''' sorts first.
    ''' </summary>
    Public Class SortPointFDesc
        Implements IComparer(Of PointF)
        Public Function Compare(ByVal x As PointF, ByVal y As PointF) As Integer Implements IComparer(Of PointF).Compare
            If x.Y < y.Y Then
                Return 1
            Else
                If x.Y > y.Y Then
                    Return -1
                Else
                    Return x.X.CompareTo(y.X)
                End If

            End If
        End Function
    End Class

    ''' <summary>
    ''' Sorts ascending by X only. SortPointFDesc and PointSortFbyY are the descending-by-Y
    ''' comparers for the same type.
    ''' </summary>
    Public Class SortPointFAsc
        Implements IComparer(Of PointF)

        Public Function Compare(ByVal x As PointF, ByVal y As PointF) As Integer Implements IComparer(Of PointF).Compare
            Return x.X.CompareTo(y.X)
        End Function

    End Class

    ''' <summary>
    ''' Sorts ascending by distance, so after sorting the smallest distance sits at index 0. No
    ''' other member of TypeFuseIndex affects the order.
    ''' </summary>
    Public Class SortFuseIndexbyDistance
        Implements IComparer(Of TypeFuseIndex)

        Public Function Compare(ByVal x As TypeFuseIndex, ByVal y As TypeFuseIndex) As Integer Implements IComparer(Of TypeFuseIndex).Compare
            Return x.distance.CompareTo(y.distance)
        End Function

    End Class

    Public Class SortVector3EWDBL
        Implements IComparer(Of vectordbl3)
        ''' <summary>
        ''' Each Y is first reduced to -1, 0 or 1, and y's sign is the receiver of the outer
        ''' CompareTo, which reverses the order. For example, x.Y 3 and y.Y -2 give
        ''' (-1).CompareTo(1) = -1, which puts x first. Magnitudes are discarded, so 0.1 and 500
        ''' compare as equal.
        ''' </summary>
        Public Function Compare(ByVal x As vectordbl3, ByVal y As vectordbl3) As Integer Implements IComparer(Of vectordbl3).Compare
            ' Orders by the sign of Y alone: positive first, then zero, then negative.
            Return y.Y.CompareTo(0).CompareTo(x.Y.CompareTo(0))
        End Function
    End Class

    ''' <summary>
    ''' Sorts descending by Y with no tie-break. Unlike SortPointFDesc, points with equal Y return 0
    ''' whatever their X.
    ''' </summary>
    Public Class PointSortFbyY
        Implements IComparer(Of PointF)

        Public Function Compare(ByVal x As PointF, ByVal y As PointF) As Integer Implements IComparer(Of PointF).Compare
            If x.Y < y.Y Then
                Return 1
            Else
                If x.Y > y.Y Then
                    Return -1
                Else
                    Return 0
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' The integer-point version of PointSortFbyY: larger Y comes first, and equal Y is treated as
    ''' equal.
    ''' </summary>
    Public Class PointSortbyY
        Implements IComparer(Of Point)

        Public Function Compare(ByVal x As Point, ByVal y As Point) As Integer Implements IComparer(Of Point).Compare
            If x.Y < y.Y Then
                Return 1
            Else
                If x.Y > y.Y Then
                    Return -1
                Else
                    Return 0
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Sorts descending by TextureID, so after sorting, entries that share a texture sit next to
    ''' each other, with the highest ID first. IndexNumber is ignored, so within one texture the
    ''' order is not fixed.
    ''' </summary>
    Public Class IndexSortByTextureID
        Implements IComparer(Of GraphicsConduitTextureSort)

        Public Function Compare(ByVal x As GraphicsConduitTextureSort, ByVal y As GraphicsConduitTextureSort) As Integer Implements IComparer(Of GraphicsConduitTextureSort).Compare
            If x.TextureID < y.TextureID Then
                Return 1
            Else
                If x.TextureID > y.TextureID Then
                    Return -1
                Else
                    Return 0
                End If
            End If
        End Function
    End Class

End Namespace
#End Region

''' <summary>
''' A value type that pairs a position with a texture ID, so the position stays with each entry
''' while IndexSortByTextureID reorders a collection of them.
''' </summary>
Public Structure GraphicsConduitTextureSort

    Public IndexNumber As Integer
    Public TextureID As Integer

    ''' <summary>
    ''' Stores both arguments as given. The implicit parameterless constructor of a structure is
    ''' still available and yields IndexNumber 0 and TextureID 0.
    ''' </summary>
    Sub New(_index As Integer, _textureID As Integer)
        IndexNumber = _index
        TextureID = _textureID
    End Sub

End Structure
