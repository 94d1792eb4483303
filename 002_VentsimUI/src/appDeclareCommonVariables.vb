' Holds application-wide state as module-level members: capacity constants, render window and page
' arrays, culture separators captured at start-up, logger and sensor lists, status flags, and
' Direct3D9 buffers and textures. Because it is a Module, every member is shared, and other code
' reaches it without naming the module, so all readers and writers see one copy. Field
' initializers run in declaration order the first time the module is touched, which matters
' wherever one initializer reads another field, as the window arrays do with gMaxWindows. Property
' and function members for window geometry, print settings, airway selection, presets and
' fingerprints sit alongside the fields.
Imports SyraVio
Imports Patch.XmlPatch
Imports SharpDX
Imports SharpDX.Direct3D
Imports SharpDX.Direct3D9
Imports System.Drawing.Printing
Imports System.Net.NetworkInformation
Imports QualaTro
Imports VentsimData
Imports CyreVan
Imports VentsimObjects
Imports VentsimSimulation
Imports VentsimNoteForms
Imports System.Threading
Imports teighaimport
Public Module appDeclareCommonVariables
    Public SplashForm As SplashScreen
    Public gFileColumnFormat As typeColumnPoint
    Private mainWindowLocationValue As System.Drawing.Point
    Private mainWindowSizeValue As System.Drawing.Size
    Private activeWindowLocationValue As System.Drawing.Point
    Private activeWindowSizeValue As System.Drawing.Size
    ''' <summary>   
    ''' Controls if the Simulation is from static airflows read in from a .vmo data file or 
    ''' Controls if the Simulation is from dynamic airflows read in from a .vmf flythrough file  
    ''' Used to enable/disable pause/resume etc during flythrough
    ''' </summary>
    Public gAnimationPause As Boolean = False 'controls if the Simulation is from static airflows read in from a .vmo data file or controls if the Simulation is from dynamic airflows read in from a .vmf flythrough file  - used to enable/disable pause/resume etc during flythrough
    ''' <summary>
    ''' store current screen scaling, 1=100% = default, 1.5=150%, 1.7=170% etc
    ''' </summary>
    Public gScreenScaling As Single '1=100% = default, 1.5=150%, 1.7=170% etc
    ''' <summary>
    ''' current screen width
    ''' </summary>
    Public gScreenWidth As Integer 'current screen width

    Public gStageLockedBackupName As String = Nothing
    Public gBackupImage As System.Drawing.Image = Nothing
    ''' <summary>
    ''' These are two distinct connector instances, both created when the module initializes, so
    ''' state held in one is not seen through the other.
    ''' </summary>
    Public vStaticConnector As New clsStaticDynamicDataConnector
    Public vDynamicConnector As New clsStaticDynamicDataConnector

    'gDynamicData added to stores all the dynamic data from ventsim. Stores from each recording - up to 250 stages for each recording
    'gStaticData stores loaded data from save static files VTM or VTD. Data stored as supplied by the view.
    Public StageManager As New StageHelper

    Public Const gMaxLevelRange As Integer = 30000
    ''' <summary>
    ''' Const values are compiled into every place that reads them, so changing one means rebuilding
    ''' each project that uses it, and none of them can be altered at run time.
    ''' </summary>
    Public Const gMaxLayersS As Integer = 250
    Public Const gMaxLayersP As Integer = 250
    Public Const gMaxAirTypes As Integer = 250
    Public Const gMaxSensors As Integer = 2000
    Public Const gMaxLevels As Integer = 1000
    Public Const gMaxIcons As Integer = 1000
    ''' <summary>
    ''' Also sizes gGasTypes below, so a change here changes that array's length on the next build.
    ''' </summary>
    Public Const gMaxStages As Integer = 31
    Public Const gStdDensity As Single = 1.2206861
    ' * Common variables 
    Public gVBLF As String = ""
    Public gVBTAB As String = ""
    Public gVBCR As String = ""
    Public gVentSimDataDLL_GUID As String = String.Empty
    Public gEncQuantityName As String

    ' maximum size of verticies for 2D and 3D DXF verticies arrays.  Used so that excess is not added to memory unless actually required
    ' can still be increased if required.
    Public gmaxDXF2DVerticies As Integer = 100000
    ''' <summary>
    ''' The wire, node and icon caps share the 100000 default and, unlike the Const limits above,
    ''' are variables, so they can be raised while the program runs.
    ''' </summary>
    Public gmaxDXF3DVerticies As Integer = 100000
    Public gmaxDXF3DTexturedVerticies As Integer = 100000
    Public gMaxWireVertices As Integer = 100000
    Public gMaxNodeVertices As Integer = 100000
    Public gMaxIconVertices As Integer = 100000
    Private tempPathValue As String

    ''' <summary>
    ''' Both streams start as Nothing, so test for Nothing before use; a FileStream holds its file
    ''' handle until it is closed or disposed.
    ''' </summary>
    Public gBackupFilestream As System.IO.FileStream = Nothing
    Public gAutosavestream As System.IO.FileStream = Nothing
    Public gAutosaveindexcount As Integer = 0

    Public gRecoveryfileopened As Boolean = False
    Public gRecoveryfilepath As String = ""
    Private backupDirectoryValue As String
    Private backupSessionNameValue As String
    Public ReadOnly Property gBackupDirectory() As String
        Get
            Return Nothing
        End Get
    End Property

    Public Property gBackupSessionName() As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    Public gPosPresets As System.Drawing.Point
    Public gPosError As System.Drawing.Point
    Public gColouredErrorForm As Integer = -1
    Public gEncNew As String = ""
    ''' <summary>
    ''' The logger object and the station cache are created when the module initializes, so callers
    ''' can use them at once without a Nothing check unless something later sets them to Nothing.
    ''' </summary>
    Public gMyLoggers As New TypeSensorClass
    Public MappedVentlogStationsCache As New List(Of TypeSensorLocation)
    Public Function gEncOld() As String
        Return Nothing
    End Function
    Public gDate As String = ""
    Public gMonitorTime As Date
    Public gMyLoggerUnits As Boolean = False
    Public gLoading As Boolean = False
    Public gSilent As Boolean = False ' Don't put up question boxes when set
    Public gDateSymbol As String = ""
    Public gSimUpdate As Boolean = False
    Public gMemoryError As Boolean = False
    Public gSensorCommands As typeSensorCommands
    ' vLists of drop down boxes for data in the VCS_0  files
    Public gPseudoHelp() As System.Drawing.PointF
    Public editComboFlags As ComboFlags
    ''' <summary>
    ''' Single stores -999999 exactly, because 999999 is below 2^24 = 16777216, so an equality test
    ''' against this Const is reliable.
    ''' </summary>
    Public Const resetFlag As Single = -999999
    Public gNotifyBox As NotifyIcon
    Public ventsimMessagesIcon As NotifyIcon
    Public gGlobalPostStartProgram() As String
    Public gGlobalPostStartVentsim As Boolean
    Public gProjectLoaded As Boolean = False
    Public gMouseOver As Boolean = False
    Public gHiResDumpInProgress As Boolean = False
    ''' <summary>
    ''' Must stay declared above the two window arrays: module initializers run in declaration order
    ''' and those arrays read this value when they are created. With 6, New RenderControl(6) {}
    ''' gives seven slots, indices 0 to 6, because VB array bounds are inclusive upper indices.
    ''' Assigning a new value later does not resize either array.
    ''' </summary>
    Public gMaxWindows As Integer = 6 ' Because of the Large Dock window
    Public textDensity(,) As System.Drawing.PointF
    ''' <summary>
    ''' Both arrays share the index range 0 to gMaxWindows, and each slot is Nothing until a control
    ''' or page is stored there, so test a slot before using it.
    ''' </summary>
    Public gWindowCollection() As RenderControl = New RenderControl(gMaxWindows) {}
    Public gWindowCollectionRenderForms() As frmRenderPage = New frmRenderPage(gMaxWindows) {}
    Public Docks() As Control
    ''' <summary>
    ''' Starts at 0, the first slot of gWindowCollection; it must stay within 0 to gMaxWindows to
    ''' index the window arrays.
    ''' </summary>
    Public gActiveWindow As Integer
    Public gReloadDefaults As Boolean = False
    Public gQuickViews As New List(Of VentsimObjects.SavedView)
    Public gQuickViewPointer As Integer
    Public gQuickViewActive As Integer
    ' Culture stuff
    Public gBasicCulture As New Globalization.CultureInfo("")
    ''' <summary>
    ''' These four values are read from My.Application.Culture once, when the module first
    ''' initializes; a culture change later in the run does not refresh them.
    ''' </summary>
    Public gCultureDefault As String = My.Application.Culture.Name
    Public gCultureDefaultDecimalSeparator As String = My.Application.Culture.NumberFormat.NumberDecimalSeparator
    Public gCultureDefaultGroupSeparator As String = My.Application.Culture.NumberFormat.NumberGroupSeparator
    ''' <summary>
    ''' NumberGroupSizes(0) is only the first group size left of the decimal separator, e.g. 3 for
    ''' en-US, giving 1,234,567; where a culture has several sizes, the later ones are not kept.
    ''' </summary>
    Public gCultureDefaultGroupSize As Integer = My.Application.Culture.NumberFormat.NumberGroupSizes(0)
    ' AirwayDefaults Loading
    Public gDefaultAirway As Airway = Nothing
    Public gOptimisationForm As dlgError
    Public sensorWarning As dlgError

    ''' <summary>
    ''' The value exceeds the Integer range of about 2.1 billion, so it has to be declared Long.
    ''' </summary>
    Public Const gCheckSum As Long = 198672342356456
    Public gStringSplit() As String
    Public Const gMaxPresets As Short = 1000
    Public gUniversityLimitedNo As Integer = 349
    Public gGasNumbers As Integer
    Public gSensorNumbers As Integer
    Public gSensorSchemaMapCheckeed As SensorSchemaMapped
    Public gFileCulture As String = ""
    Public gLayerPShowAll As Boolean
    Public gLayerSShowAll As Boolean
    ''' <summary>
    ''' Declared without bounds, so each array is Nothing until sized with ReDim or assigned;
    ''' indexing one before that throws a NullReferenceException.
    ''' </summary>
    Public gLayerPCheck() As Integer
    Public gLayerSCheck() As Integer
    Public gLayerACheck() As Integer
    Public gUpdateMenus As Boolean
    ''' <summary>
    ''' VB bounds are upper indices, so VelocityArrayLow(4, 1) holds 5 x 2 = 10 values,
    ''' ArrayTemperature(9, 2) holds 10 x 3 = 30, VelocityValue(5) holds 6 and VelocityArray(5, 4,
    ''' 1) holds 6 x 5 x 2 = 60, all zero at start.
    ''' </summary>
    Public VelocityArrayLow(4, 1) As Single
    Public VelocityArrayHigh(4, 1) As Single
    Public ArrayTemperature(9, 2) As Single
    Public VelocityValue(5) As Single
    Public VelocityArray(5, 4, 1) As Single
    ''' <summary>
    ''' New Integer(256) {} yields 257 elements, indices 0 to 256, one more than the 0 to 255 range
    ''' of a byte.
    ''' </summary>
    Public gAutoRGB() As Integer = New Integer(256) {}
    Public filereturn As System.IO.Stream  ' data from RA client or server
    ''' <summary>
    ''' Direct3D9 buffers and textures wrap native resources; replacing one of these references does
    ''' not free the old object, which releases its resource when Disposed. The textures have no
    ''' initializer and are Nothing until assigned.
    ''' </summary>
    Public vertexBuffer As SharpDX.Direct3D9.VertexBuffer = Nothing ' Buffer for the Sortable data
    Public rotationTexture As SharpDX.Direct3D9.Texture
    Public educationTexture As SharpDX.Direct3D9.Texture
    Public researchTexture As SharpDX.Direct3D9.Texture
    Private mailMessagesValue As VentsimMailMessages
    Public countMailMessagesFlag As Boolean
    Public updateMessageFlag As Boolean
    Public maintenanceLableDate As Date
    Public licenseExpiryLableDate As Date
    Public copyPasteCount As Integer
    Public WarningModelSize As Boolean
    Public nodeSurface As Integer
    Public screenDataDefault As TypeRecentData
    Public screenDataPrevious As TypeRecentData
    Public multiFluxAirwayIndex() As typeMultiFluxToVentsimIndex
    Public tempSaved As Boolean
    Private OCX As Boolean
    Public linkTime As String
    Public VMSFile As String
    Public version2save As Boolean
    Public nonCriticalWarning As String ' passes a message if there is a non critical. Thread safe variable

    ''' <summary>
    ''' Dim at module level is Private, so this field is visible only inside this module.
    ''' </summary>
    Dim networkInformationValue As NetworkInformation
    Public ReadOnly Property networkInfo() As NetworkInformation
        Get
            Return Nothing
        End Get
    End Property
    Public countSim As Integer
    Public Active As Boolean
    Public nodeCounter As Integer
    ''' <summary>
    ''' Unlike the lists created with New, this one is Nothing until assigned, so Add on it fails
    ''' before then.
    ''' </summary>
    Public rootNodes As List(Of Integer)
    Public maxSegments As Integer
    Public recentView As Integer = -1
    Private numberDuctSegmentsMessagex As Boolean

#Region "Sensor Data"
    ' Ventsim Loggers
    Public gLoggersInVentsim As New List(Of TypeVentsimSensor) 'All the loggers contained in the Ventsim File

    ' * Air ways
    Public selectedReferences() As Integer
    Public iconpos As Single
    Public thefileName As String
    Public layerDisplay As Integer

    Public flagNewPresetSystem As Boolean
#End Region


    ''' <summary>
    ''' The upper bound is gMaxStages - 1 = 30, and bounds are inclusive, so the array holds 31
    ''' entries, indices 0 to 30.
    ''' </summary>
    Public gGasTypes(gMaxStages - 1) As TypeSensorValue

    Public bullet As New List(Of BulletType)

    ''' <summary>
    ''' VBFixedString(1000) is honoured by VB file I/O such as FilePut and FileGet, which write and
    ''' read exactly 1000 characters for this field; the string itself is not padded or cut in
    ''' memory.
    ''' </summary>
    <VBFixedString(1000)>
    Public stringVal As String
    ' defines the possible screen modes that the user defined when creating a model view
    Public screenMode As ScreenModeTypes
    ' defines the current status of the main screen, such as mouse is moving or activating
    Public mouseStatus As New mouseMove 'mouseStatus - is a class that contains the variable and the event associated with any change of the vaiable 
    Public fileDefault As fileDefaultType
    Public airDefaults As v_Defaults
    ' mimics vb stuff but stores the system settings for decimal character
    Public gDecimalChar As String = ""
    ''' <summary>
    ''' Held apart from gDecimalChar, so the separators used in a file and those of the running
    ''' system can differ.
    ''' </summary>
    Public gFileDecimalChar As String = ""
    Public gfileCommaChar As String = ""
    Public gWindowShape As WindowBox
    Public gDefaultsCopy As copyBy
    Public gKillMessage As String = ""
    Public gUserMessage As String = ""
    Public gKill As Boolean = False
    Public gKillIRMO As Boolean = False
    Public gSimInfo As TypeSimulation
    Public gTotalIterations As Integer

    ' * Group Header
    Dim iCycle As Integer
    ''' <summary>
    ''' As with other Dim fields at module level, these two are Private to this module.
    ''' </summary>
    Dim gSearchID As Boolean
    Dim GroupID As Boolean
    Public gUpdateUnitsFlag As Boolean = True
    Public gShowMessagesFlag As Boolean = False
    Public gUpdateSensorTextOnlyFlag As Boolean = False
    Public gManualCoords As typeManualSet
    Public gFlags As TypeFlags
    Public gCounter As Integer
    Public gCounter2 As Integer
    Public gCounter3 As Integer
    Public gFindTypeString As String
    Public gFindInputString As String

#Region "to be cleaned up, may no longer be relevant"
    ' connections to surrounding points
    Public cubeConnectIndex() As Integer = {
        5, 6,
        2, 5,
        2, 1,
        5, 6,
        7, 5,
        7, 8,
        8, 7,
        3, 8,
        3, 4,
        4, 3,
        2, 4,
        2, 1}
#End Region

    Public Property gMainWindowLocation() As System.Drawing.Point
        Get
            Return Nothing
        End Get
        Set(value As System.Drawing.Point)
        End Set
    End Property

    Public Property gMainWindowSize() As System.Drawing.Size
        Get
            Return Nothing
        End Get
        Set(value As System.Drawing.Size)
        End Set
    End Property

    Public Property gActiveWindowLocation() As System.Drawing.Point
        Get
            Return Nothing
        End Get
        Set(value As System.Drawing.Point)
        End Set
    End Property

    Public Property gActiveWindowSize() As System.Drawing.Size
        Get
            Return Nothing
        End Get
        Set(value As System.Drawing.Size)
        End Set
    End Property

    Public Property gAnimationSpeed() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    Public Property vPageSettings() As System.Drawing.Printing.PageSettings
        Get
            Return Nothing
        End Get
        Set(value As System.Drawing.Printing.PageSettings)
        End Set
    End Property

    Public Property vPrinterSettings() As System.Drawing.Printing.PrinterSettings
        Get
            Return Nothing
        End Get
        Set(value As System.Drawing.Printing.PrinterSettings)
        End Set
    End Property

    Public Sub ClearTexture()
    End Sub

    Public Function Is64Bit() As Boolean
        Return True
    End Function

    Public Property mailMessages() As VentsimMailMessages
        Get
            Return Nothing
        End Get
        Set(value As VentsimMailMessages)
        End Set
    End Property

    Public Function GetSensorsInAirways(selectedAirways() As Integer) As List(Of String)
        Return Nothing
    End Function

    Public Property saved() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Function ToStringSpace(theString As String) As String
        Return Nothing
    End Function

    Public Function ScaleView() As Single
        Return 0
    End Function

#Region "main screen settings"

    Public Function ContainsFlywheelData() As Boolean
        Return True
    End Function

    Public Function ContainsEventData() As Boolean
        Return True
    End Function

    Public Sub ClearRecordingData()
    End Sub

#End Region

    ''' <summary>
    ''' theAirway is ByRef, so assigning a new object to the parameter inside the function would
    ''' replace the caller's variable, not only change the object it points to; the same holds for
    ''' the graphics functions below.
    ''' </summary>
    Public Function SetAirway(index As Integer, ByRef theAirway As VentsimObjects.Airway) As Integer
        Return 0
    End Function

    Public Function graphicsDiameter(ByRef theAirway As VentsimObjects.Airway) As Single
        Return 0
    End Function

    Public Function graphicsSmallest(ByRef theAirway As VentsimObjects.Airway) As Single
        Return 0
    End Function

    Public Function graphicsHeight(ByRef theAirway As VentsimObjects.Airway) As Single
        Return 0
    End Function

    Public Function graphicsWidth(ByRef theAirway As VentsimObjects.Airway) As Single
        Return 0
    End Function

    Public Sub SetUnits(typeUnit As Integer)
    End Sub

    Public Function calcCentre() As QualaTro.lineSegmentTrue
        Return Nothing
    End Function

    ''' <summary>
    ''' greyOut is a ByRef array, so the function may hand back a different or resized array in the
    ''' caller's variable, not just change its elements.
    ''' </summary>
    Public Function GetSensorsInAirway(airwayIndex As Integer, selectedAirways() As Integer, ByRef greyOut() As Boolean) As List(Of String)
        Return Nothing
    End Function

    Public Sub UpdateStageInViews(oldStage As Integer, newStage As Integer)
    End Sub

    Public Function GetTextMessagesSelected(defaultIndex As Integer) As List(Of QualaTro.TypeTextItem)
        Return Nothing
    End Function

    Public Function GetGroupNewNumber() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Optional defaults are compiled into each call site, so a call that omits the argument passes
    ''' True, and changing the default only affects callers after they are rebuilt.
    ''' </summary>
    Public Sub ApplyAllPresets(Optional runConsolidateNodes As Boolean = True)
    End Sub

    Public Sub ApplyAirwayPresets(airwayIndexes() As Integer, Optional runConsolidateNodes As Boolean = True)
    End Sub

    ''' <summary>
    ''' A ReadOnly property with a parameter, so it is read like a call, GetFingerPrintMatch(value),
    ''' and cannot be assigned.
    ''' </summary>
    Public ReadOnly Property GetFingerPrintMatch(fingerPrint As String) As Integer
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property GetFingerPrint(asGuid As Boolean) As String
        Get
            Return Nothing
        End Get
    End Property

    Public Function GetActiveColour(colourType As Integer) As Integer
        Return 0
    End Function

    Public Function GetSingleAirwayArray(index As Integer) As Integer()
        Return Nothing
    End Function

    Public Function GetAllAirways() As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' visibleOnly defaults to False when omitted, and selectAllIfNoneSelect must always be passed.
    ''' </summary>
    Public Function GetSelectedAirways(selectAllIfNoneSelect As Boolean, Optional visibleOnly As Boolean = False) As Integer()
        Return Nothing
    End Function

    Public Function SelectedAirwayCountOnly(selectAllIfNoneSelect As Boolean) As Integer
        Return 0
    End Function

    Public Function SelectedAirwayUpdateAndCount(selectAllIfNoneSelect As Boolean) As Integer
        Return 0
    End Function

    Public Function GetBoundingBox(getTransparentAsWell As Boolean) As SharpDX.Vector3()
        Return Nothing
    End Function

    Public Function GetTrueBoundingBox(getTransparentAsWell As Boolean) As SharpDX.Vector3()
        Return Nothing
    End Function

    Public Function CompareString() As String
        Return Nothing
    End Function

    Public Property gMaxPrimitives() As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    Public Property gUpdateTextContentsFlag() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property gUpdateTextBoxesFlag() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

End Module
