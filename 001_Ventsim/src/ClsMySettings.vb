Imports System.Collections.Specialized
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Printing
Imports System.Drawing.Design
Imports System.Windows.Forms

Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Management
Imports System.Linq
Imports System.Data.SqlClient
Imports CyreVan
Imports System.Windows.Forms.DataVisualization.Charting
Imports QualaTro

''' <summary>
''' This class holds a plain field-by-field copy of the application settings. CopyFromSettings fills
''' the fields from My.Settings, and CopyToSettings writes them back and persists them. Code can
''' change the fields freely, and nothing reaches disk until CopyToSettings runs.
''' </summary>
Public Class ClsMySettings
    Implements IDisposable

#Region "My Settings Script"

    ''' <summary>
    ''' No field from here down to Port has a line in CopyFromSettings or CopyToSettings. Each one
    ''' starts at its type default on every new instance, whatever argument the constructor gets. It
    ''' then holds only what callers assign while the instance lives, and none of these values
    ''' reaches the settings file through this class.
    ''' </summary>
    Public LoggerSettings As TypeSensorClass
    Public SensorSettings As TypeSensorClass
    ''' <summary>
    ''' Both collections start as Nothing, not as empty StringCollection objects, because no
    ''' initializer creates them and neither copy method fills them. Code that calls Add on either
    ''' one must assign a new collection first, or the call throws a NullReferenceException.
    ''' </summary>
    Public MessageIDRead As System.Collections.Specialized.StringCollection
    Public MessageIDDeleted As System.Collections.Specialized.StringCollection
    Public recent1 As String
    Public recent2 As String
    Public recent3 As String
    Public recent4 As String
    Public recent5 As String
    Public recent6 As String
    Public Proxy As String
    Public Domain As String
    ''' <summary>
    ''' These printing objects also start as Nothing and are never taken from My.Settings. Code that
    ''' hands them to a print dialog or a print document must create or assign them first.
    ''' </summary>
    Public printerSettings As PrinterSettings
    Public pageSettings As PageSettings
    Public ProductCode As Integer
    ''' <summary>
    ''' dataColours is an untyped ArrayList that starts as Nothing. Items of any type can be added,
    ''' and each comes back typed as Object, so readers have to convert it to the type they expect.
    ''' </summary>
    Public dataColours As ArrayList
    Public User As String
    Public Password As String
    Public AutoIE As Boolean
    Public AutoDefault As Boolean
    Public Port As String
    ''' <summary>
    ''' The five export size fields are Strings, not numbers. Both methods pass them through
    ''' unchanged, so whatever text is stored is loaded and saved exactly as it is. Any parsing into
    ''' a number is left to the code that reads these fields.
    ''' </summary>
    Public ExportDataSize As String
    Public ExportNodeSize As String
    Public ExportTextSize As String
    Public ExportNodeCircleSize As String
    Public ExportArrowSize As String
    ''' <summary>
    ''' Each export flag from here to ExportNodes maps to a setting of the same name in both
    ''' directions. Adding a flag means a field here plus one line in each copy method. Without the
    ''' CopyFromSettings line the flag never loads, and without the CopyToSettings line its changes
    ''' are never saved.
    ''' </summary>
    Public ExportWire As Boolean
    Public ExportSolid As Boolean
    Public ExportTextData As Boolean
    Public ExportTextNode As Boolean
    Public ExportTextAirway As Boolean
    Public ExportReference As Boolean
    Public ExportVisible As Boolean
    Public ExportLineArrows As Boolean
    Public Export3DArrows As Boolean
    Public ExportNodes As Boolean
    ''' <summary>
    ''' MustUpgrade has no line in either copy method, so it stays False unless a caller sets it,
    ''' and this class never saves it.
    ''' </summary>
    Public MustUpgrade As Boolean
    Public MaxAirwayNo As Integer
    Public MaxRefNo As Integer
    ''' <summary>
    ''' The duct values are Single, so each keeps about seven significant digits. Both methods copy
    ''' them without a range check, so a zero or negative value read from storage reaches callers as
    ''' it is.
    ''' </summary>
    Public DuctSize As Single
    Public DuctLeakageR As Single
    Public DuctFrictionF As Single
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
    Public ConvertSearchEllipse As Single
    Public spreadSheetSettings As String
    ''' <summary>
    ''' ConnectionString and SensorString, like MasterConnectionString further down, are plain
    ''' strings copied both ways with no parsing or validation, so a malformed value is loaded and
    ''' saved unchanged.
    ''' </summary>
    Public ConnectionString As String
    Public SensorString As String
    ''' <summary>
    ''' On an instance built with False and saved without loading, PresetSize is still Size.Empty,
    ''' so CopyToSettings stores a 0 by 0 size. The same happens to every Size and Point field that
    ''' is copied: an unloaded field writes its zero value over what the key held.
    ''' </summary>
    Public PresetSize As Size
    Public Use3DMouse As Boolean
    Public AutoSave As Single
    Public AutoSaveFlag As Boolean
    ''' <summary>
    ''' With New(True), temp is still Nothing when CopyFromSettings reads it, so UserAgent starts as
    ''' Nothing. To pass a value into UserAgent through temp, construct with False, assign temp,
    ''' then call CopyFromSettings. Afterwards temp is Nothing again, so a second call resets
    ''' UserAgent unless temp is set once more.
    ''' </summary>
    Public temp As String
    Public FanEditShowIndividual As Boolean
    Public MyLogger As String
    Public DrawGradient As Single
    ''' <summary>
    ''' DrawGradientEntry is not mapped, unlike DrawGradient just above, so only DrawGradient
    ''' survives a save and reload.
    ''' </summary>
    Public DrawGradientEntry As String
    Public AutoLicense As Boolean
    Public SnapTolerance As Single
    ''' <summary>
    ''' tempPos is a separate stored Point with its own key and has no connection to the temp string
    ''' field. Both methods copy it like the other pos fields.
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
    ''' <summary>
    ''' RampGradientUse is the only ramp field with no line in either copy method. It keeps 0 or
    ''' whatever a caller assigned and is never saved, while every other Ramp field is loaded and
    ''' saved.
    ''' </summary>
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
    ''' The Filter numbers are Decimal rather than Single, so a value such as 0.1 is held exactly in
    ''' the field instead of as a nearby binary fraction.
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
    Public DuctLeakageHoles As Single
    Public DuctLeakageType As Integer
    Public Transparency As Integer
    ''' <summary>
    ''' The sixteen clone flags from here to cloneRock are each copied one to one in both methods.
    ''' The same holds for cloneNoteSet, cloneExcludeSet and clonePQ, which are declared further
    ''' down.
    ''' </summary>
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
    Public locationToolData As Point
    Public visibleToolData As Boolean
    ''' <summary>
    ''' dockedToolData holds whatever number was stored, converted to DockStyle. It is written back
    ''' only once in CopyToSettings, unlike the location and visibility of the same tool window, so
    ''' this field alone decides what is saved for it.
    ''' </summary>
    Public dockedToolData As DockStyle
    Public locationToolView As Point
    Public visibleToolView As Boolean
    Public dockedToolView As DockStyle
    Public locationLegend As Point
    Public visibleLegend As Boolean
    ''' <summary>
    ''' AnchorStyles is a flags enum, so a combination such as Top Or Right is held in this one
    ''' field and goes through the load and save as a single value.
    ''' </summary>
    Public anchorLegend As AnchorStyles
    Public legendDesiredHeight As Integer
    Public previousDynaGraph As Integer
    Public autoArrange As Boolean
    Public dynamicEventButton As Integer
    ''' <summary>
    ''' Every optionDyna flag, including optionDynaDPM, optionDynaRADON and optionDynaDUST further
    ''' down, is copied one to one in both methods.
    ''' </summary>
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
    Public smoothingFactor As Integer
    Public optionDynaRADON As Boolean
    Public vectorTextTransparent As Boolean
    Public vectorTextSize As Integer
    Public vectorArrowSize As Integer
    Public vectorSolid As Boolean
    Public vectorLineSize As Integer
    Public vectorNodeSize As Integer
    Public vectorArrowShow As Boolean
    Public vectorNodeShow As Boolean
    Public vectorTextShow As Boolean
    Public vectorIconShow As Boolean
    Public vectorIconSize As Integer
    Public vectorGridShow As Boolean
    Public FilterDivide As Decimal
    Public textDensity As Integer
    Public legendWidth As Integer
    Public newsReader As Integer
    Public MasterConnectionString As String
    Public OfflineMode As Boolean
    Public Win8Mode As Boolean
    Public vectorRefShow As Boolean
    Public smoothGraphs As Boolean
    Public textScaling As Single
    Public ignoreLowPFans As Boolean
    Public cloneExcludeSet As Boolean
    Public ShowLogUnits As Boolean
    Public ShowDataType As Boolean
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
    ''' TextBoxForeColor and TextBoxBackColor are Integers, unlike the chart colours further down,
    ''' which are Color values. Both methods copy the number as it is, and nothing in this class
    ''' converts between the two forms.
    ''' </summary>
    Public TextBoxForeColor As Integer
    Public TextBoxBackColor As Integer
    ''' <summary>
    ''' ScaleMessages is loaded without rounding. Only CopyToSettings truncates it, so a stored
    ''' value with more decimals keeps them in memory until the next save.
    ''' </summary>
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
    ''' On an instance built with False, BorrowDate holds the default value of Date. CopyToSettings
    ''' stores that value unchanged, over whatever date the key held.
    ''' </summary>
    Public BorrowDate As Date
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
    Public rollBackSplit As Single
    Public MFLicenseLocation As String
    Public MFLicenseUserName As String
    Public MFLicenseEmail As String
    Public MFLicenseDLLLocation As String
    ''' <summary>
    ''' highestScsorePeople and checktime have no line in either copy method, so they start as
    ''' Nothing and this class never saves them.
    ''' </summary>
    Public highestScsorePeople As String
    Public checktime As String
    Public alarmsound As Integer
    Public scriptFiles As String
    Public dynamicScriptFiles As String
    Public timer1 As Integer
    Public fuseTolerance As Single
    Public IncludeBindDuct As Boolean
    Public FirstInstall As Boolean
    ''' <summary>
    ''' CopyFromSettings fills UserAgent from temp, and CopyToSettings has no line for it, so it is
    ''' never saved. UseUserAgent, declared further down, is both loaded and saved.
    ''' </summary>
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
    ''' <summary>
    ''' ScaleLocation is a field, not a property, and that is what lets CopyFromSettings reset
    ''' ScaleLocation.X and ScaleLocation.Y in place. A Point read through a property would be a
    ''' copy, and VB does not allow assigning to a member of such a copy.
    ''' </summary>
    Public ScaleLocation As Point
    ''' <summary>
    ''' ScaleWidth and ScaleHeight are copied as stored. Only ScaleLocation is compared with the
    ''' main form, so a panel moved back to X 0 can still be wider than the form.
    ''' </summary>
    Public ScaleWidth As Integer
    Public ScaleHeight As Integer
    Public ScaleAnchor As AnchorStyles
    Public ShowWelcome As Boolean
    Public ShowQuickSettings As Boolean
    Public VentsimServerLicNumber As Integer
    Public UseUserAgent As Boolean
    Public UseNetworkCredentials As Boolean
    ''' <summary>
    ''' ToolDataVisible, ToolDataLocation, ToolViewVisible and ToolViewLocation are loaded from the
    ''' same keys as visibleToolData, locationToolData, visibleToolView and locationToolView, so
    ''' right after CopyFromSettings each pair holds equal values. When the two fields of a pair
    ''' differ at save time, the field declared here is the one that gets stored.
    ''' </summary>
    Public ToolDataVisible As Boolean
    Public ToolDataLocation As Point
    Public ToolViewVisible As Boolean
    Public ToolViewLocation As Point
    Public ToolDataAnchor As AnchorStyles
    Public ToolViewAnchor As AnchorStyles
    Public optionDynaDUST As Boolean
    ''' <summary>
    ''' The seventeen ReferenceImport fields each map to a setting of the same name and are copied
    ''' one to one in both methods, with no checks on the numeric ones such as
    ''' ReferenceImport_CurveSegments or ReferenceImport_Transparency.
    ''' </summary>
    Public ReferenceImport_ImportLineStrings As Boolean
    Public ReferenceImport_KeepExistingAirways As Boolean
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
    Public ReferenceImport_SplitLayerByNames As Boolean
    Public ReferenceImport_SplitLayerByColors As Boolean
    Public ReferenceImport_FilterSplines As Single
    Public ReferenceImport_CurveSegments As Integer
    Public ReferenceImport_TriangleTesselation As Integer
    Public dynamicFormLocation As Point
    ''' <summary>
    ''' sensorSheetSettings has no line in either copy method, unlike spreadSheetSettings, so this
    ''' class never loads or saves it.
    ''' </summary>
    Public sensorSheetSettings As String
    ''' <summary>
    ''' Every Color field in this class starts as Color.Empty on an instance built with False.
    ''' CopyToSettings then stores that empty colour, replacing whatever colour the key held.
    ''' </summary>
    Public ChartUpperBackColour As Color
    Public ChartLowerBackColour As Color
    Public ChartFontColour As Color
    Public ChartLineWidth As Integer
    Public ChartPointWidth As Integer
    Public ChartColumnWidth As Integer
    ''' <summary>
    ''' Both methods assign ChartTypeVentLog without an explicit conversion. ChartingColourPallet is
    ''' different: CopyToSettings turns it into an Integer and CopyFromSettings turns it back.
    ''' </summary>
    Public ChartTypeVentLog As SeriesChartType
    Public ChartShowPoints As Boolean
    Public PressureUpperBackColour As Color
    Public PressureLowerBackColour As Color
    Public EfficiencyUpperBackColour As Color
    Public EfficiencyLowerBackColour As Color
    Public PowerUpperBackColour As Color
    Public PowerLowerBackColour As Color
    Public DuctThickness As Single
    Public DuctThermalConductivity As Single
    Public MonitorChartDefaultType As String
    Public EscapeRouteChartLabelBackColour As Color
    Public EscapeRouteChartLabelFontColour As Color
    Public EscapeRouteChartLabelBorderColour As Color
    ''' <summary>
    ''' Left unloaded, this field holds 0, which is ChartColorPalette.None. CopyToSettings then
    ''' stores 0, and the next load converts it back to None.
    ''' </summary>
    Public ChartingColourPallet As ChartColorPalette
    Public ChartingUpperColour As Color
    Public ChartingLowerColour As Color
    Public ChartColoursReset As Boolean
    ''' <summary>
    ''' The eight Ventlog flags are copied one to one. CopyToSettings writes them early and
    ''' CopyFromSettings reads them last, which changes nothing because each of their keys is
    ''' written once and read once.
    ''' </summary>
    Public VentlogAutoAddVolume As Boolean
    Public VentlogAutoAddWBTemp As Boolean
    Public VentlogAutoAddFavourites As Boolean
    Public VentlogShowSiteStatus As Boolean
    Public VentlogShowReasonForReading As Boolean
    Public VentlogShowActivity As Boolean
    Public VentlogShowPersonnelPresent As Boolean
    Public VentlogShowRespiratoryProtection As Boolean

    ''' <summary>
    ''' Passing True loads every mapped value at once. Passing False leaves each field at its type
    ''' default (Nothing, 0, False or an empty Point/Size) until a caller fills it.
    ''' </summary>
    Public Sub New(ByVal copyFromMySettings As Boolean)
        ' CopyFromSettings runs inside the constructor, so any exception it raises, from a setting
        ' read or from the main-form check, leaves New, and the caller gets no instance.
        If copyFromMySettings Then CopyFromSettings()


    End Sub

    ''' <summary>
    ''' The body is empty, so Dispose releases nothing and leaves every field as it was.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

    ''' <summary>
    ''' Values are taken as stored, with no range checks except for textDensity and ScaleLocation at
    ''' the end. This method reads VentsimMainForm, so the main form must be reachable when it runs,
    ''' including when the constructor is called with True.
    ''' </summary>
    Public Sub CopyFromSettings()
        'move values from my.settings to this class
        System.Diagnostics.Trace.WriteLine("Copy From settings, Version:" + My.Settings.VentsimVersion)
        ' Flushing here makes the trace line reach its listeners before the long copy starts, so
        ' it is still recorded if an assignment below fails.
        System.Diagnostics.Trace.Flush()

        ' UserAgent must be taken from temp before temp is cleared. Whatever a caller put in temp
        ' before this call becomes the UserAgent, and temp is left as Nothing.
        UserAgent = temp
        temp = Nothing
        ' scriptFiles, OfflineMode and DuctInterval are each read twice in this method from the
        ' same key, so each field ends with the stored value either way. Any conversion added to
        ' one of these reads has to be added to the other too, or the later read undoes it.
        scriptFiles = My.Settings.scriptFiles
        FirstInstall = My.Settings.FirstInstall
        ' From here on, each assignment reads one key into one field, and most can be reordered
        ' freely. There are three exceptions: temp must be read before it is cleared, textDensity
        ' must be read before its zero check, and ScaleLocation must be read before it is clamped.
        ExportDataSize = My.Settings.ExportDataSize
        ExportNodeSize = My.Settings.ExportNodeSize
        ExportTextSize = My.Settings.ExportTextSize
        ExportNodeCircleSize = My.Settings.ExportNodeCircleSize
        ExportArrowSize = My.Settings.ExportArrowSize
        ExportWire = My.Settings.ExportWire
        ExportSolid = My.Settings.ExportSolid
        ExportTextData = My.Settings.ExportTextData
        ExportTextNode = My.Settings.ExportTextNode
        ExportTextAirway = My.Settings.ExportTextAirway
        ExportReference = My.Settings.ExportReference
        ExportVisible = My.Settings.ExportVisible
        ExportLineArrows = My.Settings.ExportLineArrows
        Export3DArrows = My.Settings.Export3DArrows
        ExportNodes = My.Settings.ExportNodes
        DuctSize = My.Settings.DuctSize
        DuctLeakageR = My.Settings.DuctLeakageR
        DuctFrictionF = My.Settings.DuctFrictionF
        DuctInterval = My.Settings.DuctInterval
        ' Some setting names differ from the field names only in case. VB binds them regardless,
        ' but the stored key keeps the settings-file spelling, so renaming a field does not rename
        ' what is stored.
        MaxAirwayNo = My.Settings.maxAirwayNo
        MaxRefNo = My.Settings.maxRefNo
        WaterwayZOffset = My.Settings.WaterwayZOffset
        WaterwayXOffset = My.Settings.WaterwayXOffset
        WaterwayTemperatureIn = My.Settings.WaterwayTemperatureIn
        WaterwayTemperatureOut = My.Settings.WaterwayTemperatureOut
        WaterwayFlowVolume = My.Settings.WaterwayFlowVolume
        WaterwayDepth = My.Settings.WaterwayDepth
        WaterwayWidth = My.Settings.WaterwayWidth
        WaterwayFixFlowRates = My.Settings.WaterwayFixFlowRates
        DuctXOffset = My.Settings.DuctXOffset
        DuctZOffset = My.Settings.DuctZOffset
        ConvertSearchEllipse = My.Settings.convertSearchEllipse
        spreadSheetSettings = My.Settings.spreadSheetSettings
        ConnectionString = My.Settings.ConnectionString
        SensorString = My.Settings.SensorString
        PresetSize = My.Settings.presetSize
        Use3DMouse = My.Settings.Use3DMouse
        MyLogger = My.Settings.myLogger
        FanEditShowIndividual = My.Settings.fanEditShowIndividual
        AutoSave = My.Settings.autoSave
        AutoSaveFlag = My.Settings.autoSaveFlag
        DrawGradient = My.Settings.drawGradient
        AutoLicense = My.Settings.autoLicense
        SnapTolerance = My.Settings.snapTolerance
        TextRenderType = My.Settings.textRenderType
        tempPos = My.Settings.tempPos
        posCol = My.Settings.posCol
        posRef = My.Settings.posRef
        posPreset = My.Settings.posPreset
        posError = My.Settings.posError
        posSelect = My.Settings.posSelect
        RampRadius = My.Settings.rampRadius
        RampSegments = My.Settings.rampSegments
        RampBearing = My.Settings.rampBearing
        RampGradient = My.Settings.RampGradient
        RampStraight = My.Settings.rampStraight
        RampHeight = My.Settings.rampHeight
        RampRadius2 = My.Settings.rampRadius2
        RampStraight2 = My.Settings.rampStraight2
        RampSlopeType = My.Settings.rampSlopeType
        dlgSmokeLocation = My.Settings.dlgSmokeLocation
        SplineDist = My.Settings.splineDist
        SplineFilter = My.Settings.splineFilter
        StripTopPos = My.Settings.stripTopPos
        StripSidePos = My.Settings.stripSidePos
        StripTopVis = My.Settings.stripTopVis
        StripSideVis = My.Settings.stripSideVis
        TxtToFront = My.Settings.TxtToFront
        useMassFlow = My.Settings.useMassFlow
        languageUser = My.Settings.languageUser
        FilterChkEnableBinding = My.Settings.FilterChkEnableBinding
        FilterChkEnableSimplify = My.Settings.FilterChkEnableSimplify
        FilterNmTxtA = My.Settings.FilterNmTxtA
        FilterNmTxtL = My.Settings.FilterNmTxtL
        FilterChkCombine = My.Settings.FilterChkCombine
        FilterChkCheckR = My.Settings.FilterChkCheckR
        FilterChkCheckS = My.Settings.FilterChkCheckS
        FilterChkCheckK = My.Settings.FilterChkCheckK
        FilterNmBindN = My.Settings.FilterNmBindN
        FilterNmBindANodes = My.Settings.FilterNmBindANodes
        FilterNmBindJ = My.Settings.FilterNmBindJ
        FilterNmBindI = My.Settings.FilterNmBindI
        FilterChkBindEnds = My.Settings.FilterChkBindEnds
        FilterChkBindANodes = My.Settings.FilterChkBindANodes
        FilterChkBindJ = My.Settings.FilterChkBindJ
        FilterChkBindI = My.Settings.FilterChkBindI
        FilterChkEnableDup = My.Settings.FilterChkEnableDup
        DuctLeakageHoles = My.Settings.DuctLeakageHoles
        DuctLeakageType = My.Settings.DuctLeakageType
        Transparency = My.Settings.Transparency
        cloneSize = My.Settings.cloneSize
        cloneAirset = My.Settings.cloneAirset
        cloneDataDisplay = My.Settings.cloneDataDisplay
        cloneGasSet = My.Settings.cloneGasSet
        cloneHeatSet = My.Settings.cloneHeatSet
        cloneLengthSet = My.Settings.cloneLengthSet
        clonePrimarySet = My.Settings.clonePrimarySet
        cloneSecond = My.Settings.cloneSecond
        cloneShock = My.Settings.cloneShock
        cloneTextNodeEntry = My.Settings.cloneTextNodeEntry
        cloneTextNodeExit = My.Settings.cloneTextNodeExit
        cloneTextAirway = My.Settings.cloneTextAirway
        cloneTunnelSet = My.Settings.cloneTunnelSet
        cloneWallSet = My.Settings.cloneWallSet
        cloneResistance = My.Settings.cloneResistance
        cloneRock = My.Settings.cloneRock
        locationToolData = My.Settings.locationToolData
        visibleToolData = My.Settings.visibleToolData
        ' The setting is not typed as DockStyle, so it is converted explicitly. An enum conversion
        ' does not check that the value is a defined member.
        dockedToolData = CType(My.Settings.dockedToolData, DockStyle)
        locationToolView = My.Settings.locationToolView
        visibleToolView = My.Settings.visibleToolView
        dockedToolView = CType(My.Settings.dockedToolView, DockStyle)
        locationLegend = My.Settings.locationLegend
        visibleLegend = My.Settings.visibleLegend
        ' anchorLegend needs no conversion because its setting already holds AnchorStyles.
        anchorLegend = My.Settings.anchorLegend
        legendDesiredHeight = My.Settings.legendDesiredHeight
        previousDynaGraph = My.Settings.previousDynaGraph
        autoArrange = My.Settings.autoArrange
        dynamicEventButton = My.Settings.dynamicEventButton
        optionDynaAir = My.Settings.optionDynaAir
        optionDynaCont = My.Settings.optionDynaCont
        optionDynaEXPLOSIVE = My.Settings.optionDynaEXPLOSIVE
        optionDynaHeat = My.Settings.optionDynaHeat
        optionDynaGas = My.Settings.optionDynaGas
        contamEventButton = My.Settings.contamEventButton
        fireEventButton = My.Settings.fireEventButton
        optionDynaDPM = My.Settings.optionDynaDPM
        cloneNoteSet = My.Settings.cloneNoteSet
        InvertZoom = My.Settings.InvertZoom
        SensorDateLimitUpperCheck = My.Settings.SensorDateLimitUpperCheck
        smoothingFactor = My.Settings.smoothingFactor
        optionDynaRADON = My.Settings.optionDynaRADON
        vectorTextTransparent = My.Settings.vectorTextTransparent
        vectorTextSize = My.Settings.vectorTextSize
        vectorArrowSize = My.Settings.vectorArrowSize
        vectorSolid = My.Settings.vectorSolid
        vectorLineSize = My.Settings.vectorLineSize
        vectorNodeSize = My.Settings.vectorNodeSize
        vectorArrowShow = My.Settings.vectorArrowShow
        vectorNodeShow = My.Settings.vectorNodeShow
        vectorTextShow = My.Settings.vectorTextShow
        vectorIconShow = My.Settings.vectorIconShow
        vectorIconSize = My.Settings.vectorIconSize
        vectorGridShow = My.Settings.vectorGridShow
        FilterDivide = My.Settings.FilterDivide
        ' The raw stored value lands here first and is replaced by the zero check at the end of
        ' the method. That check has to stay after this line, because placed before it, this
        ' assignment would put a stored 0 back into the field.
        textDensity = My.Settings.textDensity
        legendWidth = My.Settings.legendWidth
        newsReader = My.Settings.newsReader
        MasterConnectionString = My.Settings.MasterConnectionString
        OfflineMode = My.Settings.OfflineMode
        Win8Mode = My.Settings.Win8Mode
        vectorRefShow = My.Settings.vectorRefShow
        smoothGraphs = My.Settings.smoothGraphs
        textScaling = My.Settings.textScaling
        maximumResistance2K = My.Settings.maximumResistance2K
        Res2KAuto = My.Settings.Res2KAuto
        ignoreLowPFans = My.Settings.ignoreLowPFans
        cloneExcludeSet = My.Settings.cloneExcludeSet
        ShowLogUnits = My.Settings.ShowLogUnits
        ShowDataType = My.Settings.ShowDataType
        ShowLogDates = My.Settings.ShowLogDates
        ShowLogNames = My.Settings.ShowLogNames
        ShowLogMinSize = My.Settings.ShowLogMinSize
        ShowLogMaxSize = My.Settings.ShowLogMaxSize
        ShowLogComments = My.Settings.ShowLogComments
        asynchronousUpdate = My.Settings.asynchronousUpdate
        editBoxHeight = My.Settings.editBoxHeight
        editBoxWidth = My.Settings.editBoxWidth
        UseDescriptiveName = My.Settings.UseDescriptiveName
        AntiAliasingQuality = My.Settings.AntiAliasingQuality
        VentsimLoading = My.Settings.VentsimLoading
        FOM = My.Settings.FOM
        FLOW = My.Settings.FLOW
        WATERIN = My.Settings.WATERIN
        WATEROUT = My.Settings.WATEROUT
        animationSpeed = My.Settings.animationSpeed
        RecentColour = My.Settings.RecentColour
        RecentText = My.Settings.RecentText
        RecentLinked = My.Settings.RecentLinked
        TextBoxForeColor = My.Settings.TextBoxForeColor
        TextBoxBackColor = My.Settings.TextBoxBackColor
        ScaleMessages = My.Settings.ScaleMessages
        dynamicGraphicsUpdate = My.Settings.dynamicGraphicsUpdate
        locationCloneOptions = My.Settings.locationCloneOptions
        LicenseBoxSize = My.Settings.LicenseBoxSize
        sizeEditFull = My.Settings.sizeEditFull
        zoomSteps = My.Settings.zoomSteps
        MinZoomDistance = My.Settings.MinZoomDistance
        refOffset = My.Settings.refOffset
        videoQuality = My.Settings.videoQuality
        videoFPS = My.Settings.videoFPS
        videoHotSpot = My.Settings.videoHotSpot
        videoStopMotionSpeed = My.Settings.videoStopMotionSpeed
        ActiveWindowOnly = My.Settings.ActiveWindowOnly
        VideoSize = My.Settings.VideoSize
        VideoFormat = My.Settings.VideoFormat
        BorrowDate = My.Settings.BorrowDate
        videoFolderOpen = My.Settings.videoFolderOpen
        videoFolderStore = My.Settings.videoFolderStore
        videoLaunch = My.Settings.videoLaunch
        ScreenCaptures = My.Settings.ScreenCaptures
        MultiFluxEngine = My.Settings.MultiFluxEngine
        Tesselation = My.Settings.Tesselation
        CurveSegments = My.Settings.CurveSegments
        IgnoreHatching = My.Settings.IgnoreHatching
        VentsimServerPort = My.Settings.VentsimServerPort
        VentsimServerAddress = My.Settings.VentsimServerAddress
        VentsimServerAuto = My.Settings.VentsimServerAuto
        defaultDXFFilterIndex = My.Settings.defaultDXFFilterIndex
        VentsimServerPassword = My.Settings.VentsimServerPassword
        OfflineMode = My.Settings.OfflineMode
        gameTonnesHigh = My.Settings.gameTonnesHigh
        clonePQ = My.Settings.clonePQ
        rollBackSplit = My.Settings.rollBackSplit
        MFLicenseLocation = My.Settings.MFLicenseLocation
        MFLicenseUserName = My.Settings.MFLicenseUserName
        MFLicenseEmail = My.Settings.MFLicenseEmail
        MFLicenseDLLLocation = My.Settings.MFLicenseDLLLocation
        alarmsound = My.Settings.AlarmSound
        scriptFiles = My.Settings.scriptFiles
        dynamicScriptFiles = My.Settings.dynamicScriptFiles
        timer1 = My.Settings.Timer1
        fuseTolerance = My.Settings.fuseTolerance
        IncludeBindDuct = My.Settings.IncludeBindDuct
        messageFormSizeX = My.Settings.messageFormSizeX
        messageFormSizeY = My.Settings.messageFormSizeY
        PreviousLicenseSetting = My.Settings.PreviousLicenseSetting
        ScriptFileTime = My.Settings.ScriptFileTime
        ScriptFileLoops = My.Settings.ScriptFileLoops
        RFFileSaveLocation = My.Settings.RFFileSaveLocation
        IconSizeChange = My.Settings.IconSizeChange
        autoExclude = My.Settings.autoExclude
        HeatEventButton = My.Settings.HeatEventButton
        AutoSaveRedundancyCount = My.Settings.AutoSaveRedundancyCount
        AutoArchive = My.Settings.AutoArchive
        AutoArchiveEnabled = My.Settings.AutoArchiveEnabled
        DeswikCoordinate = My.Settings.DeswikCoordinate
        DeswikShape = My.Settings.DeswikShape
        previousShortGraph = My.Settings.previousShortGraph
        backupSession = My.Settings.backupSession
        scalePanel = My.Settings.scalePanel
        ' ScaleLocation is read here unchecked. The on-screen test at the end of the method relies
        ' on running after this line, and it compares against the main form's size at the moment
        ' that test runs.
        ScaleLocation = My.Settings.ScaleLocation
        ScaleWidth = My.Settings.ScaleWidth
        ScaleHeight = My.Settings.ScaleHeight
        ScaleAnchor = My.Settings.ScaleAnchor
        ShowWelcome = My.Settings.ShowWelcome
        ShowQuickSettings = My.Settings.ShowQuickSettings
        VentsimServerLicNumber = My.Settings.VentsimServerLicNumber
        UseUserAgent = My.Settings.UseUserAgent
        UseNetworkCredentials = My.Settings.UseNetworkCredentials
        ToolDataVisible = My.Settings.visibleToolData
        ToolDataLocation = My.Settings.locationToolData
        ToolViewVisible = My.Settings.visibleToolView
        ToolViewLocation = My.Settings.locationToolView
        ' ToolDataAnchor and ToolViewAnchor have keys of their own, unlike the location and
        ' visibility just above, and no other field shares them.
        ToolDataAnchor = My.Settings.ToolDataAnchor
        ToolViewAnchor = My.Settings.ToolViewAnchor
        optionDynaDUST = My.Settings.optionDynaDUST
        ReferenceImport_ImportLineStrings = My.Settings.ReferenceImport_ImportLineStrings
        ReferenceImport_KeepExistingAirways = My.Settings.ReferenceImport_KeepExistingAirways
        ReferenceImport_ImportTextStrings = My.Settings.ReferenceImport_ImportTextStrings
        ReferenceImport_ConvertToAirwaySolids = My.Settings.ReferenceImport_ConvertToAirwaySolids
        ReferenceImport_ImportSurfaces = My.Settings.ReferenceImport_ImportSurfaces
        ReferenceImport_KeepExistingReferences = My.Settings.ReferenceImport_KeepExistingReferences
        ReferenceImport_WireframedOnly = My.Settings.ReferenceImport_WireframedOnly
        ReferenceImport_ImportHatching = My.Settings.ReferenceImport_ImportHatching
        ReferenceImport_Color = My.Settings.ReferenceImport_Color
        ReferenceImport_Transparency = My.Settings.ReferenceImport_Transparency
        ReferenceImport_UseReferenceColors = My.Settings.ReferenceImport_UseReferenceColors
        ReferenceImport_ImportAllLayers = My.Settings.ReferenceImport_ImportAllLayers
        ReferenceImport_SplitLayerByNames = My.Settings.ReferenceImport_SplitLayerByNames
        ReferenceImport_SplitLayerByColors = My.Settings.ReferenceImport_SplitLayerByColors
        ReferenceImport_FilterSplines = My.Settings.ReferenceImport_FilterSplines
        ReferenceImport_CurveSegments = My.Settings.ReferenceImport_CurveSegments
        ReferenceImport_TriangleTesselation = My.Settings.ReferenceImport_TriangleTesselation
        dynamicFormLocation = My.Settings.dynamicFormLocation
        ChartUpperBackColour = My.Settings.ChartUpperBackColour
        ChartLowerBackColour = My.Settings.ChartLowerBackColour
        ChartFontColour = My.Settings.ChartFontColour
        ChartLineWidth = My.Settings.ChartLineWidth
        ChartPointWidth = My.Settings.ChartPointWidth
        ChartColumnWidth = My.Settings.ChartColumnWidth
        ChartTypeVentLog = My.Settings.ChartTypeVentLog
        ChartShowPoints = My.Settings.ChartShowPoints
        PressureUpperBackColour = My.Settings.PressureUpperBackColour
        PressureLowerBackColour = My.Settings.PressureLowerBackColour
        EfficiencyUpperBackColour = My.Settings.EfficiencyUpperBackColour
        EfficiencyLowerBackColour = My.Settings.EfficiencyLowerBackColour
        PowerUpperBackColour = My.Settings.PowerUpperBackColour
        PowerLowerBackColour = My.Settings.PowerLowerBackColour
        DuctThickness = My.Settings.DuctThickness
        DuctThermalConductivity = My.Settings.DuctThermalConductivity
        EscapeRouteChartLabelFontColour = My.Settings.EscapeRouteChartLabelFontColour
        EscapeRouteChartLabelBackColour = My.Settings.EscapeRouteChartLabelBackColour
        EscapeRouteChartLabelBorderColour = My.Settings.EscapeRouteChartLabelBorderColour
        ' The palette is stored as an Integer, as CopyToSettings writes it, and is turned back
        ' into the chart palette enum here.
        ChartingColourPallet = CType(My.Settings.ChartingColourPallet, ChartColorPalette)
        ChartingUpperColour = My.Settings.ChartingUpperColour
        ChartingLowerColour = My.Settings.ChartingLowerColour
        ChartColoursReset = My.Settings.ChartColoursReset
        MonitorChartDefaultType = My.Settings.MonitorChartDefaultType
        VentlogAutoAddVolume = My.Settings.VentlogAutoAddVolume
        VentlogAutoAddWBTemp = My.Settings.VentlogAutoAddWBTemp
        VentlogAutoAddFavourites = My.Settings.VentlogAutoAddFavourites
        VentlogShowSiteStatus = My.Settings.VentlogShowSiteStatus
        VentlogShowReasonForReading = My.Settings.VentlogShowReasonForReading
        VentlogShowActivity = My.Settings.VentlogShowActivity
        VentlogShowPersonnelPresent = My.Settings.VentlogShowPersonnelPresent
        VentlogShowRespiratoryProtection = My.Settings.VentlogShowRespiratoryProtection

        DuctInterval = My.Settings.DuctInterval
        ' A stored textDensity of 0 counts as unset and becomes 15. A stored 8 stays 8. The result
        ' is written straight back into My.Settings, so later readers see a non-zero value in
        ' memory even before Save runs.
        If My.Settings.textDensity = 0 Then
            textDensity = 15
        Else
            ' Any other stored value, including a negative one such as -3, is kept as it is,
            ' because the test looks only for exactly 0.
            textDensity = My.Settings.textDensity
        End If
        My.Settings.textDensity = textDensity

        ' This keeps the scale panel on screen by resetting each axis on its own. With X = 1500
        ' and a form 1200 wide, X becomes 0 and Y is kept. Only values beyond the form's outer
        ' Width or Height are reset, so negative positions pass unchanged.
        If ScaleLocation.X > VentsimMainForm.Width Then
            ' Only the field is corrected here. My.Settings.ScaleLocation keeps the off-screen
            ' value until CopyToSettings writes the field back, unlike textDensity above, which is
            ' pushed into My.Settings at once.
            ScaleLocation.X = 0
        End If
        ' The test is strictly greater than, so a Y equal to the form's Height, for example 900
        ' with a form 900 high, is kept as 900.
        If ScaleLocation.Y > VentsimMainForm.Height Then
            ScaleLocation.Y = 0
        End If
    End Sub

    ''' <summary>
    ''' Writes every mapped field into My.Settings and then saves. Each call overwrites all of those
    ''' settings with the instance's current values, including defaults left in fields that were
    ''' never loaded.
    ''' </summary>
    Public Sub CopyToSettings()
        ' Flushing gets the trace line out before the write-back begins.
        System.Diagnostics.Trace.WriteLine("Copy to settings, Version:" + My.Settings.VentsimVersion)
        System.Diagnostics.Trace.Flush()


        'move values from this class to my.settings
        My.Settings.scriptFiles = scriptFiles

        ' Most keys below are written from exactly one field, so reordering the lines changes
        ' nothing. scriptFiles, scalePanel, OfflineMode and ScaleMessages are each written twice
        ' from the same field. The four tool-window keys are written twice from different fields,
        ' and for those the later write wins.
        My.Settings.ExportNodeCircleSize = ExportNodeCircleSize
        My.Settings.ExportArrowSize = ExportArrowSize
        My.Settings.ExportNodes = ExportNodes
        My.Settings.ExportDataSize = ExportDataSize
        My.Settings.ExportNodeSize = ExportNodeSize
        My.Settings.ExportTextSize = ExportTextSize
        My.Settings.scalePanel = scalePanel
        My.Settings.ExportWire = ExportWire
        My.Settings.ExportSolid = ExportSolid
        My.Settings.ExportTextData = ExportTextData
        My.Settings.ExportTextNode = ExportTextNode
        My.Settings.ExportTextAirway = ExportTextAirway
        My.Settings.ExportReference = ExportReference
        My.Settings.ExportVisible = ExportVisible
        My.Settings.ExportLineArrows = ExportLineArrows
        My.Settings.Export3DArrows = Export3DArrows

        My.Settings.maxAirwayNo = MaxAirwayNo
        My.Settings.maxRefNo = MaxRefNo
        My.Settings.WaterwayXOffset = WaterwayXOffset
        My.Settings.WaterwayZOffset = WaterwayZOffset
        My.Settings.WaterwayTemperatureIn = WaterwayTemperatureIn
        My.Settings.WaterwayTemperatureOut = WaterwayTemperatureOut
        My.Settings.WaterwayFlowVolume = WaterwayFlowVolume
        My.Settings.WaterwayDepth = WaterwayDepth
        My.Settings.WaterwayWidth = WaterwayWidth
        My.Settings.WaterwayFixFlowRates = WaterwayFixFlowRates
        My.Settings.DuctXOffset = DuctXOffset
        My.Settings.DuctZOffset = DuctZOffset
        My.Settings.DuctSize = DuctSize
        My.Settings.DuctLeakageR = DuctLeakageR
        My.Settings.DuctFrictionF = DuctFrictionF
        My.Settings.DuctInterval = DuctInterval
        My.Settings.convertSearchEllipse = ConvertSearchEllipse
        My.Settings.spreadSheetSettings = spreadSheetSettings

        My.Settings.ConnectionString = ConnectionString
        My.Settings.SensorString = SensorString
        My.Settings.presetSize = PresetSize
        My.Settings.Use3DMouse = Use3DMouse
        My.Settings.myLogger = MyLogger
        My.Settings.fanEditShowIndividual = FanEditShowIndividual
        My.Settings.autoSave = AutoSave
        My.Settings.autoSaveFlag = AutoSaveFlag
        My.Settings.FirstInstall = FirstInstall

        My.Settings.drawGradient = DrawGradient
        My.Settings.autoLicense = AutoLicense
        My.Settings.snapTolerance = SnapTolerance
        My.Settings.textRenderType = TextRenderType
        My.Settings.VentlogAutoAddVolume = VentlogAutoAddVolume
        My.Settings.VentlogAutoAddWBTemp = VentlogAutoAddWBTemp
        My.Settings.VentlogAutoAddFavourites = VentlogAutoAddFavourites
        My.Settings.VentlogShowSiteStatus = VentlogShowSiteStatus
        My.Settings.VentlogShowReasonForReading = VentlogShowReasonForReading
        My.Settings.VentlogShowActivity = VentlogShowActivity
        My.Settings.VentlogShowPersonnelPresent = VentlogShowPersonnelPresent
        My.Settings.VentlogShowRespiratoryProtection = VentlogShowRespiratoryProtection

        My.Settings.tempPos = tempPos
        My.Settings.posCol = posCol
        My.Settings.posRef = posRef
        My.Settings.posPreset = posPreset
        My.Settings.posError = posError
        My.Settings.posSelect = posSelect
        My.Settings.rampRadius = RampRadius
        My.Settings.rampSegments = RampSegments
        My.Settings.rampBearing = RampBearing
        My.Settings.RampGradient = RampGradient
        My.Settings.rampStraight = RampStraight
        My.Settings.rampHeight = RampHeight
        My.Settings.rampRadius2 = RampRadius2
        My.Settings.rampStraight2 = RampStraight2
        My.Settings.rampSlopeType = RampSlopeType
        My.Settings.dlgSmokeLocation = dlgSmokeLocation
        My.Settings.splineDist = SplineDist
        My.Settings.splineFilter = SplineFilter
        My.Settings.stripTopPos = StripTopPos
        My.Settings.stripSidePos = StripSidePos
        My.Settings.stripTopVis = StripTopVis
        My.Settings.stripSideVis = StripSideVis
        My.Settings.TxtToFront = TxtToFront
        My.Settings.useMassFlow = useMassFlow
        My.Settings.languageUser = languageUser
        My.Settings.FilterChkEnableBinding = FilterChkEnableBinding
        My.Settings.FilterChkEnableSimplify = FilterChkEnableSimplify
        My.Settings.FilterNmTxtA = FilterNmTxtA
        My.Settings.FilterNmTxtL = FilterNmTxtL
        My.Settings.FilterChkCombine = FilterChkCombine
        My.Settings.FilterChkCheckR = FilterChkCheckR
        My.Settings.FilterChkCheckS = FilterChkCheckS
        My.Settings.FilterChkCheckK = FilterChkCheckK
        My.Settings.FilterNmBindN = FilterNmBindN
        My.Settings.FilterNmBindANodes = FilterNmBindANodes
        My.Settings.FilterNmBindJ = FilterNmBindJ
        My.Settings.FilterNmBindI = FilterNmBindI
        My.Settings.FilterChkBindEnds = FilterChkBindEnds
        My.Settings.FilterChkBindANodes = FilterChkBindANodes
        My.Settings.FilterChkBindJ = FilterChkBindJ
        My.Settings.FilterChkBindI = FilterChkBindI
        My.Settings.FilterChkEnableDup = FilterChkEnableDup
        My.Settings.DuctLeakageHoles = DuctLeakageHoles
        My.Settings.DuctLeakageType = DuctLeakageType
        My.Settings.Transparency = Transparency
        My.Settings.cloneSize = cloneSize
        My.Settings.cloneAirset = cloneAirset
        My.Settings.cloneDataDisplay = cloneDataDisplay
        My.Settings.cloneGasSet = cloneGasSet
        My.Settings.cloneHeatSet = cloneHeatSet
        My.Settings.cloneLengthSet = cloneLengthSet
        My.Settings.clonePrimarySet = clonePrimarySet
        My.Settings.cloneSecond = cloneSecond
        My.Settings.cloneShock = cloneShock
        My.Settings.cloneTextNodeEntry = cloneTextNodeEntry
        My.Settings.cloneTextNodeExit = cloneTextNodeExit
        My.Settings.cloneTextAirway = cloneTextAirway
        My.Settings.cloneTunnelSet = cloneTunnelSet
        My.Settings.cloneWallSet = cloneWallSet
        My.Settings.cloneResistance = cloneResistance
        My.Settings.cloneRock = cloneRock
        ' As an example, after a load, setting visibleToolData to False while ToolDataVisible
        ' stays True still saves True. The value these four lines write is replaced before Save
        ' runs.
        My.Settings.locationToolData = locationToolData
        My.Settings.visibleToolData = visibleToolData
        My.Settings.dockedToolData = dockedToolData
        My.Settings.locationToolView = locationToolView
        My.Settings.visibleToolView = visibleToolView
        My.Settings.dockedToolView = dockedToolView
        My.Settings.locationLegend = locationLegend
        My.Settings.visibleLegend = visibleLegend
        My.Settings.anchorLegend = anchorLegend
        My.Settings.legendDesiredHeight = legendDesiredHeight
        My.Settings.previousDynaGraph = previousDynaGraph
        My.Settings.autoArrange = autoArrange
        My.Settings.dynamicEventButton = dynamicEventButton
        My.Settings.optionDynaAir = optionDynaAir
        My.Settings.optionDynaCont = optionDynaCont
        My.Settings.optionDynaEXPLOSIVE = optionDynaEXPLOSIVE
        My.Settings.optionDynaHeat = optionDynaHeat
        My.Settings.optionDynaGas = optionDynaGas
        My.Settings.contamEventButton = contamEventButton
        My.Settings.fireEventButton = fireEventButton
        My.Settings.optionDynaDPM = optionDynaDPM
        My.Settings.optionDynaRADON = optionDynaRADON
        My.Settings.vectorTextTransparent = vectorTextTransparent
        My.Settings.vectorTextSize = vectorTextSize
        My.Settings.vectorArrowSize = vectorArrowSize
        My.Settings.vectorSolid = vectorSolid
        My.Settings.vectorLineSize = vectorLineSize
        My.Settings.vectorNodeSize = vectorNodeSize
        My.Settings.vectorArrowShow = vectorArrowShow
        My.Settings.vectorNodeShow = vectorNodeShow
        My.Settings.vectorTextShow = vectorTextShow
        My.Settings.vectorIconShow = vectorIconShow
        My.Settings.vectorIconSize = vectorIconSize
        My.Settings.vectorGridShow = vectorGridShow
        My.Settings.FilterDivide = FilterDivide
        ' On an instance that was built with False and never loaded, this writes 0. That 0 is
        ' saved, and the next CopyFromSettings turns it back into 15, so a stored 0 never reaches
        ' a loaded instance.
        My.Settings.textDensity = textDensity
        My.Settings.legendWidth = legendWidth
        My.Settings.newsReader = newsReader
        My.Settings.MasterConnectionString = MasterConnectionString
        My.Settings.OfflineMode = OfflineMode
        My.Settings.Win8Mode = Win8Mode
        My.Settings.cloneNoteSet = cloneNoteSet
        My.Settings.InvertZoom = InvertZoom
        My.Settings.SensorDateLimitUpperCheck = SensorDateLimitUpperCheck
        My.Settings.vectorRefShow = vectorRefShow
        My.Settings.smoothGraphs = smoothGraphs
        ' Cuts ScaleMessages to two decimals towards zero before saving, so 1.257 becomes 1.25 and
        ' -1.257 becomes -1.25. The field is changed too, not just the stored copy.
        ScaleMessages = CSng(Math.Truncate(ScaleMessages * 100) / 100)
        My.Settings.ScaleMessages = ScaleMessages
        My.Settings.textScaling = textScaling
        My.Settings.defaultDXFFilterIndex = defaultDXFFilterIndex
        My.Settings.maximumResistance2K = maximumResistance2K
        My.Settings.Res2KAuto = Res2KAuto
        My.Settings.ignoreLowPFans = ignoreLowPFans
        My.Settings.cloneExcludeSet = cloneExcludeSet
        My.Settings.ShowLogUnits = ShowLogUnits
        My.Settings.ShowDataType = ShowDataType
        My.Settings.ShowLogDates = ShowLogDates
        My.Settings.ShowLogNames = ShowLogNames
        My.Settings.ShowLogMinSize = ShowLogMinSize
        My.Settings.ShowLogMaxSize = ShowLogMaxSize
        My.Settings.ShowLogComments = ShowLogComments
        My.Settings.asynchronousUpdate = asynchronousUpdate
        My.Settings.editBoxHeight = editBoxHeight
        My.Settings.editBoxWidth = editBoxWidth
        My.Settings.UseDescriptiveName = UseDescriptiveName
        My.Settings.AntiAliasingQuality = AntiAliasingQuality
        My.Settings.VentsimLoading = VentsimLoading
        My.Settings.FLOW = FLOW
        My.Settings.FOM = FOM
        My.Settings.WATERIN = WATERIN
        My.Settings.WATEROUT = WATEROUT
        My.Settings.animationSpeed = animationSpeed
        My.Settings.RecentColour = RecentColour
        My.Settings.RecentText = RecentText
        My.Settings.RecentLinked = RecentLinked
        My.Settings.TextBoxForeColor = TextBoxForeColor
        My.Settings.TextBoxBackColor = TextBoxBackColor
        My.Settings.dynamicGraphicsUpdate = dynamicGraphicsUpdate
        My.Settings.locationCloneOptions = locationCloneOptions
        My.Settings.LicenseBoxSize = LicenseBoxSize
        My.Settings.sizeEditFull = sizeEditFull
        My.Settings.zoomSteps = zoomSteps
        My.Settings.MinZoomDistance = MinZoomDistance
        My.Settings.refOffset = refOffset
        My.Settings.videoQuality = videoQuality
        My.Settings.videoFPS = videoFPS
        My.Settings.videoHotSpot = videoHotSpot
        My.Settings.videoStopMotionSpeed = videoStopMotionSpeed
        My.Settings.ActiveWindowOnly = ActiveWindowOnly
        My.Settings.BorrowDate = BorrowDate
        My.Settings.VideoSize = VideoSize
        My.Settings.VideoFormat = VideoFormat
        My.Settings.videoFolderOpen = videoFolderOpen
        My.Settings.videoFolderStore = videoFolderStore
        My.Settings.videoLaunch = videoLaunch
        My.Settings.ScreenCaptures = ScreenCaptures
        My.Settings.MultiFluxEngine = MultiFluxEngine
        My.Settings.Tesselation = Tesselation
        My.Settings.CurveSegments = CurveSegments
        My.Settings.IgnoreHatching = IgnoreHatching
        My.Settings.VentsimServerPort = VentsimServerPort
        My.Settings.VentsimServerAddress = VentsimServerAddress
        My.Settings.VentsimServerAuto = VentsimServerAuto
        My.Settings.VentsimServerPassword = VentsimServerPassword
        My.Settings.OfflineMode = OfflineMode
        My.Settings.gameTonnesHigh = gameTonnesHigh
        My.Settings.clonePQ = clonePQ
        My.Settings.rollBackSplit = rollBackSplit
        My.Settings.MFLicenseLocation = MFLicenseLocation
        My.Settings.MFLicenseUserName = MFLicenseUserName
        My.Settings.MFLicenseEmail = MFLicenseEmail
        My.Settings.MFLicenseDLLLocation = MFLicenseDLLLocation
        My.Settings.alarmsound = alarmsound
        My.Settings.scriptFiles = scriptFiles
        My.Settings.dynamicScriptFiles = dynamicScriptFiles
        My.Settings.Timer1 = timer1
        My.Settings.fuseTolerance = fuseTolerance
        My.Settings.IncludeBindDuct = IncludeBindDuct
        My.Settings.messageFormSizeX = messageFormSizeX
        My.Settings.messageFormSizeY = messageFormSizeY
        My.Settings.PreviousLicenseSetting = PreviousLicenseSetting
        My.Settings.ScriptFileTime = ScriptFileTime
        My.Settings.ScriptFileLoops = ScriptFileLoops
        My.Settings.RFFileSaveLocation = RFFileSaveLocation
        My.Settings.IconSizeChange = IconSizeChange
        My.Settings.autoExclude = autoExclude
        My.Settings.HeatEventButton = HeatEventButton
        My.Settings.AutoSaveRedundancyCount = AutoSaveRedundancyCount
        My.Settings.AutoArchive = AutoArchive
        My.Settings.AutoArchiveEnabled = AutoArchiveEnabled
        My.Settings.smoothingFactor = smoothingFactor
        My.Settings.DeswikCoordinate = DeswikCoordinate
        My.Settings.DeswikShape = DeswikShape
        My.Settings.previousShortGraph = previousShortGraph
        My.Settings.backupSession = backupSession
        My.Settings.scalePanel = scalePanel
        ' After a load, this writes back the clamped ScaleLocation. An off-screen stored position
        ' is therefore replaced on disk only when this method runs and Save completes.
        My.Settings.ScaleLocation = ScaleLocation
        My.Settings.ScaleWidth = ScaleWidth
        My.Settings.ScaleHeight = ScaleHeight
        My.Settings.ScaleAnchor = ScaleAnchor
        My.Settings.ShowWelcome = ShowWelcome
        My.Settings.ShowQuickSettings = ShowQuickSettings
        My.Settings.VentsimServerLicNumber = VentsimServerLicNumber
        My.Settings.UseUserAgent = UseUserAgent
        My.Settings.UseNetworkCredentials = UseNetworkCredentials

        ' These four overwrite the values written above from locationToolData, locationToolView,
        ' visibleToolView and visibleToolData. The ToolData and ToolView fields therefore decide
        ' what gets stored, and moving these lines above that block would reverse it.
        My.Settings.locationToolData = ToolDataLocation
        My.Settings.locationToolView = ToolViewLocation
        My.Settings.visibleToolView = ToolViewVisible
        My.Settings.visibleToolData = ToolDataVisible

        My.Settings.ToolDataAnchor = ToolDataAnchor
        My.Settings.ToolViewAnchor = ToolViewAnchor
        My.Settings.optionDynaDUST = optionDynaDUST

        My.Settings.ReferenceImport_ImportLineStrings = ReferenceImport_ImportLineStrings
        My.Settings.ReferenceImport_KeepExistingAirways = ReferenceImport_KeepExistingAirways
        My.Settings.ReferenceImport_ImportTextStrings = ReferenceImport_ImportTextStrings
        My.Settings.ReferenceImport_ConvertToAirwaySolids = ReferenceImport_ConvertToAirwaySolids
        My.Settings.ReferenceImport_ImportSurfaces = ReferenceImport_ImportSurfaces
        My.Settings.ReferenceImport_KeepExistingReferences = ReferenceImport_KeepExistingReferences
        My.Settings.ReferenceImport_WireframedOnly = ReferenceImport_WireframedOnly
        My.Settings.ReferenceImport_ImportHatching = ReferenceImport_ImportHatching
        My.Settings.ReferenceImport_Color = ReferenceImport_Color
        My.Settings.ReferenceImport_Transparency = ReferenceImport_Transparency
        My.Settings.ReferenceImport_UseReferenceColors = ReferenceImport_UseReferenceColors
        My.Settings.ReferenceImport_ImportAllLayers = ReferenceImport_ImportAllLayers
        My.Settings.ReferenceImport_SplitLayerByNames = ReferenceImport_SplitLayerByNames
        My.Settings.ReferenceImport_SplitLayerByColors = ReferenceImport_SplitLayerByColors
        My.Settings.ReferenceImport_FilterSplines = ReferenceImport_FilterSplines
        My.Settings.ReferenceImport_CurveSegments = ReferenceImport_CurveSegments
        My.Settings.ReferenceImport_TriangleTesselation = ReferenceImport_TriangleTesselation
        My.Settings.dynamicFormLocation = dynamicFormLocation

        My.Settings.ChartUpperBackColour = ChartUpperBackColour
        My.Settings.ChartLowerBackColour = ChartLowerBackColour
        My.Settings.ChartFontColour = ChartFontColour
        My.Settings.ChartLineWidth = ChartLineWidth
        My.Settings.ChartPointWidth = ChartPointWidth
        My.Settings.ChartColumnWidth = ChartColumnWidth
        My.Settings.ChartTypeVentLog = ChartTypeVentLog
        My.Settings.ChartShowPoints = ChartShowPoints

        My.Settings.PressureUpperBackColour = PressureUpperBackColour
        My.Settings.PressureLowerBackColour = PressureLowerBackColour
        My.Settings.EfficiencyUpperBackColour = EfficiencyUpperBackColour
        My.Settings.EfficiencyLowerBackColour = EfficiencyLowerBackColour
        My.Settings.PowerUpperBackColour = PowerUpperBackColour
        My.Settings.PowerLowerBackColour = PowerLowerBackColour
        ' This writes the value truncated earlier in the method a second time, so the key holds
        ' the truncated value when Save runs.
        My.Settings.ScaleMessages = ScaleMessages

        My.Settings.DuctThickness = DuctThickness
        My.Settings.DuctThermalConductivity = DuctThermalConductivity
        My.Settings.EscapeRouteChartLabelFontColour = EscapeRouteChartLabelFontColour
        My.Settings.EscapeRouteChartLabelBackColour = EscapeRouteChartLabelBackColour
        My.Settings.EscapeRouteChartLabelBorderColour = EscapeRouteChartLabelBorderColour

        ' Stored as the enum's underlying number so that CopyFromSettings can convert it back with
        ' CType.
        My.Settings.ChartingColourPallet = CType(ChartingColourPallet, Integer)
        My.Settings.ChartingUpperColour = ChartingUpperColour
        My.Settings.ChartingLowerColour = ChartingLowerColour
        My.Settings.ChartColoursReset = ChartColoursReset

        My.Settings.MonitorChartDefaultType = MonitorChartDefaultType

        ' Save persists the user-scoped settings. Without it, the assignments above last only for
        ' the current session.
        My.Settings.Save()
    End Sub

#End Region


End Class
