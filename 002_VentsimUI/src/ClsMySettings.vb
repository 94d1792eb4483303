' Holds the application's user preferences as a flat set of public fields that any code holding an
' instance reads and writes directly. Assigning a field runs no validation and raises no change
' notification. Types follow use: WinForms structures (Point, Size, DockStyle, AnchorStyles) for
' window layout, System.Drawing.Color for chart colours, Decimal, Single and Double for numeric
' options, and Strings for text entries. Five Boolean properties ignore what is assigned to them,
' because each getter returns True and each setter stores nothing. Every field starts at its
' language default, so a read before any assignment sees False, zero, Nothing or an empty
' structure.
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports QualaTro

''' <summary>
''' No constructor is declared, so New() gives an instance in which every string, collection and
''' printing object is Nothing. Any caller that adds to MessageIDRead, dataColours or the
''' stage-graph list must create that collection first.
''' </summary>
Public Class ClsMySettings
    Implements IDisposable

    ''' <summary>
    ''' Starts as Nothing. StringCollection.Add accepts duplicates and Contains compares
    ''' case-sensitively, so an ID added twice is stored twice and "AB" does not match "ab". Check
    ''' Contains before Add when each ID should appear only once.
    ''' </summary>
    Public MessageIDRead As System.Collections.Specialized.StringCollection

    ''' <summary>
    ''' This is a separate collection from MessageIDRead, and nothing in this class keeps an ID out
    ''' of both. Code that needs the two sets to be disjoint must remove an ID from one when adding
    ''' it to the other.
    ''' </summary>
    Public MessageIDDeleted As System.Collections.Specialized.StringCollection

    ''' <summary>
    ''' These are six separate fields rather than an array, so entries cannot be shifted with a loop
    ''' over an index. Moving everything down one place means copying recent5 to recent6, then
    ''' recent4 to recent5, and so on in that order, so that no value is overwritten before it has
    ''' been copied.
    ''' </summary>
    Public recent1 As String

    Public recent2 As String

    Public recent3 As String

    Public recent4 As String

    Public recent5 As String

    Public recent6 As String

    Public Proxy As String

    Public Domain As String

    ''' <summary>
    ''' Nothing until assigned, so reading PrinterName or any other member before then throws
    ''' NullReferenceException.
    ''' </summary>
    Public printerSettings As Printing.PrinterSettings

    Public pageSettings As Printing.PageSettings

    Public ProductCode As Integer

    ''' <summary>
    ''' An untyped ArrayList, so each element comes back as Object and needs a cast such as
    ''' CType(dataColours(0), Integer). A wrong cast fails at run time, not at compile time.
    ''' </summary>
    Public dataColours As ArrayList

    Public User As String

    Public Password As String

    Public AutoIE As Boolean

    Public AutoDefault As Boolean

    Public Port As String

    ''' <summary>
    ''' The export sizes are kept as text, so each reader must convert them. Single.Parse uses the
    ''' current culture: where the decimal separator is a comma, "1.5" reads as 15, because the full
    ''' stop is taken as a group separator. Parse with CultureInfo.InvariantCulture if the text is
    ''' written that way. Guard against Nothing or an empty string, since Parse throws on both.
    ''' </summary>
    Public ExportDataSize As String

    Public ExportNodeSize As String

    Public ExportTextSize As String

    Public ExportNodeCircleSize As String

    Public ExportArrowSize As String

    Public ExportWire As Boolean

    Public ExportSolid As Boolean

    Public ExportTextData As Boolean

    Public ExportTextNode As Boolean

    Public ExportTextAirway As Boolean

    Public ExportReference As Boolean

    Public ExportVisible As Boolean

    Public ExportSelected As Boolean

    Public ExportLineArrows As Boolean

    Public Export3DArrows As Boolean

    Public ExportNodes As Boolean

    Public MustUpgrade As Boolean

    Public MaxAirwayNo As Integer

    Public MaxRefNo As Integer

    ''' <summary>
    ''' Single fields hold about seven significant digits, and a value like 0.1 is stored as the
    ''' nearest binary fraction. Comparing two computed Singles with = can therefore fail; compare
    ''' them within a tolerance instead.
    ''' </summary>
    Public DuctSize As Single

    Public DuctHeight As Single

    Public DuctLeakageR As Single

    Public DuctFrictionF As Single

    ''' <summary>
    ''' Int16 is the same type as Short and holds -32768 to 32767. Unless integer overflow checks
    ''' are switched off, assigning a larger Integer such as 40000 throws OverflowException.
    ''' </summary>
    Public DuctFrictionFType As Int16

    Public DuctInterval As Single

    Public DuctXOffset As Single

    Public DuctZOffset As Single

    Public WaterwayXOffset As Single

    Public WaterwayZOffset As Single

    Public WaterwayTemperatureIn As Single

    Public WaterwayTemperatureOut As Single

    Public WaterwayFlowVolume As Single

    Public WaterwayDepth As Single

    Public WaterwayWidth As Single

    Public WaterwayFixFlowRates As Boolean

    Public WaterwayLatentToIgnore As Single

    Public ConveyorXOffset As Single

    Public ConveyorZOffset As Single

    Public ConveyorTemperatureIn As Single

    Public ConveyorTemperatureOut As Single

    Public ConveyorMassFlowRate As Single

    Public ConveyorOreThickness As Single

    Public ConveyorOreRoughness As Single

    Public ConveyorOreWetnessFraction As Single

    Public ConveyorWidth As Single

    Public ConveyorVelocity As Single

    Public ConveyorPowerLoaded As Single

    Public ConveyorPowerUnloaded As Single

    Public ConveyorTimeFractionLoaded As Single

    Public ConveyorTimeFractionUnloaded As Single

    Public ConveyorRockType As Short

    Public ConveyorFixFlowRates As Boolean

    Public ConvertSearchEllipse As Single

    ''' <summary>
    ''' String fields start as Nothing. In VB, Nothing = "" is True and Len(Nothing) is 0, but
    ''' calling a member such as .Length or .Split on Nothing throws. Test with String.IsNullOrEmpty
    ''' before working with one.
    ''' </summary>
    Public spreadSheetSettings As String

    Public SpreadSheetViewId As Integer

    Public VentlogComparisonTableSettings As String

    Public VentlogComparisonTableSize As Point

    Public ConnectionString As String

    Public SensorString As String

    ''' <summary>
    ''' Size is a structure, so this is Size.Empty (0 by 0) until assigned. Check IsEmpty before
    ''' applying it to a window.
    ''' </summary>
    Public PresetSize As Size

    Public Use3DMouse As Boolean

    Public AutoSave As Single

    Public AutoSaveFlag As Boolean

    Public temp As String

    Public FanEditShowIndividual As Boolean

    Public MyLogger As String

    Public DrawGradient As Single

    Public DrawGradientEntry As String

    Public AutoLicense As Boolean

    Public SnapTolerance As Single

    Public HVACDuctDrawAngleSnapTolerance As Single

    Public ShowDrawingAirwayAngle As Boolean

    Public ShowDrawingAirwayLength As Boolean

    ''' <summary>
    ''' The position fields below are Point structures, so none of them is ever Nothing. Each starts
    ''' at (0,0), which cannot be told apart from a value deliberately set to zero. A form placed
    ''' there lands at the top-left of the primary screen, so check for Point.Empty first if an
    ''' unset value should fall back to default placement.
    ''' </summary>
    Public tempPos As Point

    Public posCol As Point

    Public posRef As Point

    Public posPreset As Point

    Public posError As Point

    Public posSelect As Point

    Public TextRenderType As Integer

    Public RampRadius As Single

    Public RampSegments As Integer

    Public RampBearing As Single

    Public RampGradient As Single

    Public RampStraight As Single

    Public RampHeight As Single

    Public RampStraight2 As Single

    Public RampRadius2 As Single

    Public RampSlopeType As Integer

    Public RampGradientUse As Single

    Public dlgSmokeLocation As Point

    Public SplineDist As Single

    Public SplineFilter As Boolean

    Public StripTopPos As Integer

    Public StripSidePos As Integer

    Public StripTopVis As Boolean

    Public StripSideVis As Boolean

    Public TxtToFront As Boolean

    Public useMassFlow As Boolean

    Public languageUser As Integer

    Public FilterChkEnableBinding As Boolean

    Public FilterChkEnableSimplify As Boolean

    ''' <summary>
    ''' Decimal keeps base-10 values such as 0.1 exact, unlike Single. Converting one to Single with
    ''' CSng rounds to the nearest binary fraction, so 0.1D becomes about 0.100000001.
    ''' </summary>
    Public FilterNmTxtA As Decimal

    Public FilterNmTxtL As Decimal

    Public FilterChkCombine As Boolean

    Public FilterChkCheckR As Boolean

    Public FilterChkCheckS As Boolean

    Public FilterChkCheckK As Boolean

    Public FilterNmBindN As Decimal

    Public FilterNmBindANodes As Decimal

    Public FilterNmBindJ As Decimal

    Public FilterNmBindI As Decimal

    Public FilterChkBindEnds As Boolean

    Public FilterChkBindANodes As Boolean

    Public FilterChkBindJ As Boolean

    Public FilterChkBindI As Boolean

    Public FilterChkEnableDup As Boolean

    ''' <summary>
    ''' The getter returns True whatever was last assigned, because the setter discards its value.
    ''' Code that writes False and reads the property back still gets True.
    ''' </summary>
    Public Property IncludeBindDuct As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public DuctLeakageHoles As Single

    Public DuctShape As Single

    Public DuctLeakageType As Integer

    Public DuctProfile As Integer

    Public Transparency As Integer

    ' Default value is True
    Public Property DynamicSimClosePrompt As Boolean
        Get
            ' The empty setter drops every assignment, so this stays True for the whole life of
            ' the instance.
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public cloneSize As Boolean

    Public cloneAirset As Boolean

    Public cloneDataDisplay As Boolean

    Public cloneGasSet As Boolean

    Public cloneHeatSet As Boolean

    Public cloneLengthSet As Boolean

    Public clonePrimarySet As Boolean

    Public cloneSecond As Boolean

    Public cloneShock As Boolean

    Public cloneTextNodeEntry As Boolean

    Public cloneTextNodeExit As Boolean

    Public cloneTextAirway As Boolean

    Public cloneTunnelSet As Boolean

    Public cloneWallSet As Boolean

    Public cloneResistance As Boolean

    Public cloneRock As Boolean

    Public cloneAirwayAge As Boolean

    Public locationToolData As Point

    Public visibleToolData As Boolean

    ''' <summary>
    ''' An enum field, so its unassigned value is DockStyle.None (0). Applying that value to a
    ''' control's Dock leaves the control undocked.
    ''' </summary>
    Public dockedToolData As DockStyle

    Public locationToolView As Point

    Public visibleToolView As Boolean

    Public dockedToolView As DockStyle

    Public visibleLegend As Boolean

    Public legendDesiredHeight As Integer

    Public legendWidth As Integer

    Public locationLegend As Point

    ''' <summary>
    ''' AnchorStyles is a flag set combined with Or. Top is 1, Bottom 2, Left 4 and Right 8, so Top
    ''' Or Left is 5. The unassigned value 0 is AnchorStyles.None, which anchors no edge.
    ''' </summary>
    Public anchorLegend As AnchorStyles

    Public visibleScaleManager As Boolean

    Public ScaleManagerDesiredHeight As Integer

    Public ScaleManagerWidth As Integer

    Public LocationScaleManager As Point

    Public anchorScaleManager As AnchorStyles

    Public previousDynaGraph As Integer

    Public previousEscapeGraph As Integer

    Public autoArrange As Boolean

    Public dynamicEventButton As Integer

    Public optionDynaAir As Boolean

    Public optionDynaCont As Boolean

    Public optionDynaEXPLOSIVE As Boolean

    Public optionDynaHeat As Boolean

    Public optionDynaGas As Boolean

    Public contamEventButton As Integer

    Public fireEventButton As Integer

    Public optionDynaDPM As Boolean

    Public cloneNoteSet As Boolean

    Public InvertZoom As Boolean

    Public SensorDateLimitUpperCheck As Boolean

    Public optionDynaRADON As Boolean

    Public vectorTextTransparent As Boolean

    Public vectorTextSize As Integer

    Public vectorArrowSize As Integer


    Public vectorSolid As Boolean

    ''' <summary>
    ''' In VB.NET one As clause covers every name in the declarator, so vectorLineSize and
    ''' vectorNodeSize are both Integer.
    ''' </summary>
    Public vectorLineSize, vectorNodeSize As Integer

    Public vectorArrowShow As Boolean

    Public vectorNodeShow As Boolean

    Public vectorTextShow As Boolean

    Public vectorIconShow As Boolean

    Public vectorIconSize As Integer

    Public vectorGridShow As Boolean

    Public FilterDivide As Decimal

    Public textDensity As Integer

    Public newsReader As Integer

    Public MasterConnectionString As String

    Public OfflineMode As Boolean

    Public Win8Mode As Boolean

    Public vectorRefShow As Boolean

    Public textScaling As Single

    Public ignoreLowPFans As Boolean

    Public cloneExcludeSet As Boolean

    Public ShowLogUnits As Boolean

    Public ShowLogDates As Boolean

    Public ShowLogNames As Boolean

    Public ShowLogMinSize As Integer

    Public ShowLogMaxSize As Integer

    Public ShowLogComments As Boolean

    Public asynchronousUpdate As Boolean

    Public editBoxHeight As Integer

    Public editBoxWidth As Integer

    Public UseDescriptiveName As Boolean

    Public AntiAliasingQuality As Integer

    Public VentsimLoading As Boolean

    Public FLOW As Single

    Public FOM As Single

    Public WATERIN As Single

    Public WATEROUT As Single

    Public animationSpeed As Integer

    Public RecentColour As Integer

    Public RecentText As Integer

    Public RecentLinked As Boolean

    ''' <summary>
    ''' An Integer colour round-trips through Color.ToArgb and Color.FromArgb. Opaque white is
    ''' stored as -1, because its alpha byte of 255 sets the sign bit. The unassigned 0 reads back
    ''' as fully transparent black.
    ''' </summary>
    Public TextBoxForeColor As Integer

    Public TextBoxBackColor As Integer

    Public ScaleMessages As Single

    Public dynamicGraphicsUpdate As Boolean

    Public locationCloneOptions As Point

    Public LicenseBoxSize As Size

    Public sizeEditFull As Size

    Public zoomSteps As Single

    Public MinZoomDistance As Single

    Public refOffset As Single

    Public videoQuality As Integer

    Public videoFPS As Single

    Public videoHotSpot As Boolean

    Public videoStopMotionSpeed As Integer

    Public ActiveWindowOnly As Boolean

    Public VideoSize As Integer

    Public VideoFormat As Integer

    ''' <summary>
    ''' DateTime is a structure, so until assigned this holds DateTime.MinValue rather than Nothing.
    ''' Compare against DateTime.MinValue to detect an unset value.
    ''' </summary>
    Public BorrowDate As DateTime

    Public videoLaunch As Boolean

    Public videoFolderOpen As Boolean

    Public videoFolderStore As String

    Public ScreenCaptures As Integer

    Public MultiFluxEngine As String

    Public Tesselation As Integer

    Public CurveSegments As Integer

    Public IgnoreHatching As Boolean

    Public VentsimServerPort As Integer

    Public VentsimServerAddress As String

    Public VentsimServerAuto As Boolean

    Public maximumResistance2K As Single

    Public Res2KAuto As Boolean

    Public defaultDXFFilterIndex As Integer

    Public VentsimServerPassword As String

    Public gameTonnesHigh As Single

    Public clonePQ As Boolean

    Public cloneStages As Boolean

    Public rollBackSplit As Single

    Public MFLicenseLocation As String

    Public MFLicenseUserName As String

    Public MFLicenseEmail As String

    Public MFLicenseDLLLocation As String

    Public highestScsorePeople As String

    Public checktime As String

    Public alarmsound As Integer

    Public scriptFiles As String

    Public dynamicScriptFiles As String

    Public timer1 As Integer

    Public fuseTolerance As Single

    Private m_loaded As Boolean

    Public FirstInstall As Boolean

    Public UserAgent As String

    Public messageFormSizeX As Integer

    Public messageFormSizeY As Integer

    Public PreviousLicenseSetting As Integer

    Public ScriptFileTime As Integer

    Public ScriptFileLoops As Integer

    Public RFFileSaveLocation As String

    Public IconSizeChange As Integer

    Public autoExclude As Boolean

    Public HeatEventButton As Integer

    Public AutoSaveRedundancyCount As Integer

    Public AutoArchive As Integer

    Public AutoArchiveEnabled As Boolean

    Public DeswikCoordinate As Integer

    Public DeswikShape As Integer

    Public previousShortGraph As Integer

    Public backupSession As Integer

    Public scalePanel As Boolean

    Public ScaleLocation As Point

    Public ScaleWidth As Integer

    Public ScaleHeight As Integer

    Public ScaleAnchor As AnchorStyles

    Public ShowWelcome As Boolean

    Public ShowQuickSettings As Boolean

    Public VentsimServerLicNumber As Integer

    Public UseUserAgent As Boolean

    Public UseNetworkCredentials As Boolean

    Public ToolDataVisible As Boolean

    Public ToolDataLocation As Point

    Public ToolViewVisible As Boolean

    Public ToolViewLocation As Point

    Public ToolDataAnchor As AnchorStyles

    Public ToolViewAnchor As AnchorStyles

    Public optionDynaDUST As Boolean

    'Reading Import Settings
    Public ReferenceImport_ImportLineStrings As Boolean
    Public ReferenceImport_ImportTextStrings As Boolean
    Public ReferenceImport_ConvertToAirwaySolids As Boolean
    Public ReferenceImport_ImportSurfaces As Boolean
    Public ReferenceImport_KeepExistingReferences As Boolean
    Public ReferenceImport_WireframedOnly As Boolean
    Public ReferenceImport_ImportHatching As Boolean
    Public ReferenceImport_Color As Integer
    Public ReferenceImport_Transparency As Integer
    Public ReferenceImport_UseReferenceColors As Boolean
    Public ReferenceImport_ImportAllLayers As Boolean
    Public ReferenceImport_By As ImportReferenceBy
    Public ReferenceImport_CreatePSLayersByColour As Boolean
    Public ReferenceImport_UseFileNameToNameLayers As Boolean

    ''' <summary>
    ''' Reading this yields True even after False is assigned, because the setter keeps nothing.
    ''' </summary>
    Public Property ReferenceImport_SplitLayerByNames As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Like ReferenceImport_SplitLayerByNames, this always returns True and ignores writes.
    ''' </summary>
    Public Property ReferenceImport_SplitLayerByColors As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public ReferenceImport_FilterSplines As Single
    Public ReferenceImport_CurveSegments As Integer
    Public ReferenceImport_TriangleTesselation As Integer
    Public dynamicFormLocation As Point


    'Spreadsheet Form sensor sheet save/load location
    Public sensorSheetSettings As String

    'Chart Form defaults that are saved between sessions
    Public ChartUpperBackColour As System.Drawing.Color

    Public ChartLowerBackColour As System.Drawing.Color

    Public ChartFontColour As System.Drawing.Color

    Public ChartLineWidth As Integer

    Public ChartPointWidth As Integer

    Public ChartColumnWidth As Integer

    ''' <summary>
    ''' An enum field, so its unassigned value is 0, which is SeriesChartType.Point rather than a
    ''' line or column type.
    ''' </summary>
    Public ChartTypeVentLog As Windows.Forms.DataVisualization.Charting.SeriesChartType

    Public ChartShowPoints As Boolean

    'Pressure Form defaults that are saved between sessions
    Public PressureUpperBackColour As System.Drawing.Color

    Public PressureLowerBackColour As System.Drawing.Color

    'Efficiency Form defaults that are saved between sessions
    Public EfficiencyUpperBackColour As System.Drawing.Color

    Public EfficiencyLowerBackColour As System.Drawing.Color

    'Power Form defaults that are saved between sessions
    Public PowerUpperBackColour As System.Drawing.Color

    Public PowerLowerBackColour As System.Drawing.Color

    'Duct Material defaults that are saved between sessions
    Public DuctThickness As Single

    Public DuctThermalConductivity As Single

    'Monitor Chart default type
    Public MonitorChartDefaultType As String

    'Escape Route Chart Label Colours to be used when gas graphs open
    Public EscapeRouteChartLabelBackColour As System.Drawing.Color

    Public EscapeRouteChartLabelFontColour As System.Drawing.Color

    Public EscapeRouteChartLabelBorderColour As System.Drawing.Color

    'Charting Colour Pallet
    Public ChartingColourPallet As Windows.Forms.DataVisualization.Charting.ChartColorPalette

    'Charting First Colour and Second Colour
    Public ChartingUpperColour As System.Drawing.Color

    Public ChartingLowerColour As System.Drawing.Color

    'Charting Colour Reset (used to reset all chart colours the first time in the archives form)
    Public ChartColoursReset As Boolean

    'Ventlog Data Entry Form
    Public VentlogAutoAddVolume As Boolean

    Public VentlogAutoAddWBTemp As Boolean

    Public VentlogAutoAddFavourites As Boolean

    Public VentlogShowSiteStatus As Boolean

    Public VentlogShowReasonForReading As Boolean

    Public VentlogShowActivity As Boolean

    Public VentlogShowPersonnelPresent As Boolean

    Public VentlogShowRespiratoryProtection As Boolean

    'Email To Clipboard Settings for sending data
    Public EmailSendMethod As Integer '0-Email 1-Clipboard

    Public SMTPServerAddress As String

    ''' <summary>
    ''' Holds 0 until assigned. If passed to SmtpClient.Port, a value of 0 or less throws
    ''' ArgumentOutOfRangeException, so an unset port cannot be handed over as it is.
    ''' </summary>
    Public SMTPServerPort As Integer

    Public SMTPServerAuthenticationMethod As Integer

    Public SMTPServerEmailFrom As String

    Public SMTPServerEmailPassword As String

    Public SMTPUseSSL As Boolean

    Public LicLastValueSiteName As String

    Public LicLastValueCompanyName As String

    Public LicLastValueLicNumber As String

    Public LicLastValueVersionLabel As String

    Public LicLastValueMaintExpiry As String

    Public LicLastValueType As String

    Public IsEducationOnly As Boolean

    'Alarm Manager Save Settings - Bug #177
    Public AlarmManagerSuppressWarnings As Boolean

    'Door Edit dialog form location for the connect form
    Public DoorEditFormLocation As System.Drawing.Point

    'Room Edit dialog form location for the connect form
    Public RoomEditFormLocation As System.Drawing.Point

    'Draws in proper place for data boxes
    Public ExportDataBoxes As Boolean

    'Mibevia Fan variables
    Public MibeviaFan5060 As Integer

    Public MibeviaFanVariable As String

    Public MibeviaFanRegion As Integer

    'Bug #1078
    Public defExplosiveAmount As Single

    Public dispersionRate As Single

    Public AutoUpdate As Boolean

    'Export align text options
    Public ExportAlignTextWAirways As Boolean

    'Variable used to determine the maximum search distance for the Escape Route Minimum Distance option in ventsim visual
    Public MaxDistanceEscapeRouteSearch As Single

    'Variables used for building goaf zones in Ventsim Visual
    Public OverPassHeight As Single

    Public OverPassResistance As Integer

    Public GoafBuildResolutionX As Integer

    Public GoafBuildResolutionY As Integer

    Public GoafBuildResolutionZ As Integer

    Public GoafBuildHeight As Single

    'Caving Settings
    Public CavingBlastLowestPoint As Double

    Public CavingBlastHighestPoint As Double

    Public CavingBlastDiameter As Double

    Public CavingBlastLength As Double

    Public CavingBlastWidth As Double

    Public CavingBlastShapeIndex As Integer

    Public MuckPileHeight As Double

    Public CavingBlastSimTimeStep As Double

    Public CavingBlastSimExtraTime As Double

    Public MuckPileResistance As Double

    Public CavingVerticalGroup As Double

    Public CavingBlastFallenRockHeight As Double

    Public CavingBlastMinimumHeight As Double

    Public CavingBlastVoidSpaceMethodIndex As Integer

    Public DynamicSimConstrainTime As Boolean
    Public DynamicSimConstrainSpeed As Integer
    Public DynamicSimAutoStart As Boolean
    Public DynamicSimContinue As Boolean
    Public DynamicSimAllowReplay As Boolean

    Public RestoreToOriginalConditions As Boolean

    Private m_flagA As Boolean
    Private m_flagB As Boolean
    Private m_flagC As Boolean
    Private m_flagD As Boolean

    ' Default value is True
    Public Property TracksFormShowStagedTracksOnly As Boolean
        Get
            ' The setter is empty, so this True is returned even right after False is assigned.
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public ReferenceImport_KeepExistingAirways As Boolean

    Public PreviousStageGraphFavouriteOption As Integer

    'Bug 1392
    Public PreviousStageGraphFavouriteCalculationOption As List(Of (LinkIndex As Integer, CalcType As CalculationType))

    Public AdvancedSelectAll As Boolean

    'Bug 1499
    Public StagnationPressurePercentage As Single

    Public StagnationQuantityPercentage As Single

    Public StagnationSafetyFactor As Single

    Public StagePopupWidth As Integer

    Public StagePopupHeight As Integer

    Public UseRussianStandardForEscapeRoutes As Boolean

    Public DefaultScreenCursorMode As DefaultScreenModeCursorType

    Public HideExcludedIcon As Boolean

    'Draw Lines Dialog
    Public DrawLineDetailsBoxLocation As Point

    'Bord Pillar defaults
    Public BordPillarPillarWidth As Single
    Public BordPillarPillarLength As Single
    Public BordPillarLength As Single
    Public BordPillarWidthLeft As Single
    Public BordPillarWidthRight As Single
    Public BordPillarAirwayWidth As Single
    Public BordPillarAirwayHeight As Single
    Public BordPillarPillarDefinition As PillarSizeDefinition
    Public BordPillarLayers As Integer
    Public BordPillarLayerSpacing As Single
    Public BordPillarSwitchToVertical As Boolean

    ''' <summary>
    ''' The body holds no statements, so calling Dispose once or repeatedly leaves every field,
    ''' including the printing objects, as it was.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose


    End Sub

End Class
