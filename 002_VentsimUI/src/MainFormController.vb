Imports QualaTro
Imports VentsimConnect

Partial Public Class MainFormController
    Implements IDisposable, VentsimConnect.ILiveViewInteraction


#Region " Shared declarations "

    ''' <summary>
    ''' GetCurrentClassLogger names the logger after this class. Because it is Shared, it is created
    ''' once for all instances.
    ''' </summary>
    Private Shared log As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()

#End Region

#Region " Windows API declarations "

    ''' <summary>
    ''' Signature of the callback that EnumDisplayMonitors calls once per monitor. Return True to go
    ''' on to the next monitor, False to stop. The RECT arrives by reference and is only valid
    ''' during that call, so copy any values that are needed.
    ''' </summary>
    Private Delegate Function MonitorEnumProc(ByVal hDesktop As IntPtr, ByVal hdc As IntPtr, ByRef prect As RECT, ByVal d As Integer) As Boolean

    ''' <summary>
    ''' Sequential layout keeps the four Integer fields in declared order, which the ByRef RECT in
    ''' MonitorEnumProc relies on.
    ''' </summary>
    <System.Runtime.InteropServices.StructLayout(System.Runtime.InteropServices.LayoutKind.Sequential)>
    Private Structure RECT
        ''' <summary>
        ''' Field order must stay Left, Top, Right, Bottom to match the Win32 RECT layout. Right and
        ''' Bottom are exclusive, so a monitor reported as 0, 0, 1920, 1080 is 1920 by 1080 pixels
        ''' (Right - Left, Bottom - Top). Secondary monitors can have a negative Left or Top.
        ''' </summary>
        Public Left, Top, Right, Bottom As Integer
    End Structure

    ''' <summary>
    ''' Passing IntPtr.Zero for p0 and p1 enumerates every monitor on the desktop. The callback runs
    ''' before this call returns, and the p3 value reaches the callback unchanged as d. Keep a
    ''' reference to the delegate passed as p2 until the call returns, so it is not collected while
    ''' native code holds it.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32")>
    Private Shared Function EnumDisplayMonitors(ByVal p0 As IntPtr, ByVal p1 As IntPtr, ByVal p2 As MonitorEnumProc, ByVal p3 As Integer) As Boolean
    End Function

#End Region


#Region "Declarations for form controller as a collection of properties"

    Public Class MonitorInfo
        Public IsPrimary As Boolean
        Public Bounds As SharpDX.Rectangle

    End Class

    ''' <summary>
    ''' Shared, so every controller instance sees the same list. List.Add never rejects duplicates,
    ''' so a fresh enumeration must clear the list first or each monitor appears twice.
    ''' </summary>
    Public Shared ActualScreens As New List(Of MonitorInfo)

#End Region

#Region " Private class variables "

    ''' <summary>
    ''' Only BuildDate reads this. Until it is assigned it is DateTime.MinValue.
    ''' </summary>
    Private mBuildDate As DateTime

#End Region

#Region " Public class variables "

    Public initialLoad As Boolean
    Public lastCountStage As Integer
    Public lastCountAll As Integer
    Public lastRoomCountStage As Integer
    Public lastRoomCountAll As Integer
    Public lastDoorCountStage As Integer
    Public lastDoorCountAll As Integer
    Public windowCount As Integer
    Public MultiFluxACtivated As Boolean
    Public threadRandomSensor As Threading.Thread
    Public previousSmoke As Integer
    Public lastFinSimType As Integer
    Public previousCompressibleFlag As Boolean
    Public previousNVPFlag As Boolean
    Public previousCompressible As Boolean
    Public previousNPV As Boolean
    Public awaitingRelease As Boolean
    Public onedriveidfileload As String
    Public onedriveidfileload2 As String
    Public onedrivefilesavelocationcloud As String
    Public onedrivefilesaveID As String
    Public oldStageSetting As Integer
    Public previousOrientationSettings As Integer
    Public previousAirwayCount As Integer
    Public AirwayCountModified As Boolean
    ''' <summary>
    ''' This has the same default as UserModificationTakenPlaceTime: DateTime.MinValue until first
    ''' assigned.
    ''' </summary>
    Public AirwayCountModifiedTime As DateTime
    Public messageShowOnce As Boolean
    Public timerFlashProgress As Boolean

    ''' <summary>
    ''' Gets the date of the last build for the application
    ''' </summary>
    ''' <value>The build date.</value>
    Public ReadOnly Property BuildDate As DateTime
        Get
            Return mBuildDate
        End Get
    End Property

    ''' <summary>
    ''' Gets or sets a value indicating whether this instance is window loading.
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if this instance is window loading; otherwise, <c>false</c>.
    ''' </value>
    Public Property WindowLoading As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether this instance is window closing.
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if this instance is window closing; otherwise, <c>false</c>.
    ''' </value>
    Public Property WindowClosing As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [automatic sim initial run].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [automatic sim initial run]; otherwise, <c>false</c>.
    ''' </value>
    Public Property AutoSim_InitialRun As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [automatic sim mouse still moving].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [automatic sim mouse still moving]; otherwise, <c>false</c>.
    ''' </value>
    Public Property autoSimMouseStillMoving As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [user action in progress].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [user action in progress]; otherwise, <c>false</c>.
    ''' </value>
    Public Property UserActionInProgress As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [user modification taken place].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [user modification taken place]; otherwise, <c>false</c>.
    ''' </value>
    Public Property UserModificationTakenPlace As Boolean
    ''' <summary>
    ''' Until first set this is DateTime.MinValue, so Now minus it is a TimeSpan of about two
    ''' thousand years. Any elapsed-time check therefore treats it as long expired.
    ''' </summary>
    Public Property UserModificationTakenPlaceTime As DateTime
    ''' <summary>
    ''' Gets or sets the last index of the selected airway.
    ''' </summary>
    ''' <value>
    ''' The last index of the selected airway.
    ''' </value>
    Public Property lastSelectedAirway As Integer
    ''' <summary>
    ''' Gets or sets a value indicating whether this instance is escape routes shown.
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if this instance is escape routes shown; otherwise, <c>false</c>.
    ''' </value>
    Public Property IsEscapeRoutesShown As Boolean


    ''' <summary>
    ''' Gets or sets the locked stage.
    ''' </summary>
    ''' <value>
    ''' The locked stage.
    ''' </value>
    Public Property lockedStage As Integer

    ''' <summary>
    ''' Gets or sets the spreadsheets.
    ''' </summary>
    ''' <value>
    ''' The spreadsheets.
    ''' </value>
    Public Property spreadsheets As List(Of Spreadsheet)

#Region "Run "

    Public Property menuNewInheritConnection As Boolean
    Public Property MenuNewCopied As Boolean
    Public Property MenuNewDefaults As Boolean
    ''' <summary>
    ''' Gets or sets the status elevation text.
    ''' </summary>
    ''' <value>
    ''' The status elevation text.
    ''' </value>
    Public Property statusElevationText As String

    ''' <summary>
    ''' Gets or sets a value indicating whether [tool axis locked cont].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool axis locked cont]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolAxisLockedCont As Boolean

    ''' <summary>
    ''' Gets or sets a value indicating whether [tool delete air outside].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool delete air outside]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolDeleteAirOutside As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool delete airway].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool delete airway]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolDeleteAirway As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool delete references].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool delete references]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolDeleteReferences As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool delete reference outside].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool delete reference outside]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolDeleteRefOutside As Boolean


    ''' <summary>
    ''' Gets or sets a value indicating whether this instance is onedrivefileopened.
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if this instance is onedrivefileopened; otherwise, <c>false</c>.
    ''' </value>


    Public Property onedrivefileopened As Boolean

    Public Property Mibevia2018ToolStripMenuItemText As String


    ''' <summary>
    ''' Gets or sets a value indicating whether this instance is flight path activated.
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if this instance is flight path activated; otherwise, <c>false</c>.
    ''' </value>
    Public Property FlightPathActivate As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [flight loop menu item].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [flight loop menu item]; otherwise, <c>false</c>.
    ''' </value>
    Public Property FlightLoopMenuItem As Boolean


    ''' <summary>
    ''' Gets or sets a value indicating whether [tool stage lock].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool stage lock]; otherwise, <c>false</c>.
    ''' </value>
    Public Property toolStageLock As Boolean
    ''' <summary>
    ''' Gets or sets the parent form.
    ''' </summary>
    ''' <value>
    ''' The parent form.
    ''' </value>
    Public Property ParentForm As IMainForm

    ''' <summary>
    ''' Gets or sets a value indicating whether [simulation bar visible].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [simulation bar visible]; otherwise, <c>false</c>.
    ''' </value>
    Public Property SimStripVisible As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool free XYZ].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool free XYZ]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolFreeXYZ As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool free].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool free]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolFree As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool continuous].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool continuous]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolContinuous As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool measure flow path].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool measure flow path]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolMeasure As Boolean


    ''' <summary>
    ''' Gets or sets a value indicating whether [tool convert].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool convert]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolConvert As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool convert any].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool convert any]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolConvertAny As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool convert gradient].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool convert gradient]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolGradient As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool draw ramp].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool draw ramp]; otherwise, <c>false</c>.
    ''' </value>
    Public Property toolDrawRamp As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool draw bord and pillar].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool draw bord and pillar]; otherwise, <c>false</c>.
    ''' </value>
    Public Property toolDrawBordAndPillar As Boolean


    ''' <summary>
    ''' Gets or sets a value indicating whether [tool construct room free form].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool construct room free form]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolConstructRoomFreeForm As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool construct room orthogonal].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool construct room orthogonal]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolConstructRoomOrthogonal As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool construct room semi orthogonal].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool construct room semi orthogonal]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolConstructRoomSemiOrthogonal As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool construct room rectangular].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool construct room rectangular]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolConstructRoomRectangular As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool construct door].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool construct door]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolConstructDoor As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool open close door].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool open close door]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolOpenCloseDoor As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool convert floor].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool convert floor]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolConvertFloor As Boolean
    ''' <summary>
    ''' Gets or sets a value indicating whether [tool overpass].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [tool overpass]; otherwise, <c>false</c>.
    ''' </value>
    Public Property ToolOverpass As Boolean


#End Region

#Region "Status Bar"
    ''' <summary>
    ''' Status Bar Update
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>

    Public ReadOnly Property StatusBarCoordsTruePos As vectordbl3

        Get
            ' Reading this needs ParentForm and its Controller to be set, or it throws
            ' NullReferenceException. TheApp.Tools.TrueOffset is read only while an edit selection
            ' exists; otherwise a vector built from 0 is returned.
            If Me.ParentForm.Controller.editSelection IsNot Nothing Then
                Return TheApp.Tools.TrueOffset

            Else
                Return New vectordbl3(0)
            End If

        End Get

    End Property


#End Region

#Region "Simulation"

#End Region

#Region "License"

#End Region

#Region "General Lock, Connection, Location"


#End Region


    Public FPS As String
    Public StatusText As String
    Public StatusBackColor As Color

    Public ToolEditEnabled As Boolean
    Public menuSaveEnabled As Boolean
    Public menuSaveVisible As Boolean
    Public ToolsimAirVisible As Boolean

    Public menuVidScreenCapture As Boolean
    Public menuVidTimeLapse As Boolean
    Public menuVidLive As Boolean

    Public ToolPan As Boolean
    Public ToolPan2 As Boolean
    Public ToolSelect As Boolean
    Public ToolBlock As Boolean
    Public ToolCopy As Boolean
    Public ToolDelete As Boolean
    Public ToolEdit As Boolean

    Public ToolEdit2 As Boolean

    Public ToolFan As Boolean
    Public ToolInsert As Boolean
    Public ToolMove As Boolean

    Public ToolReverse As Boolean


    Public ToolView2 As Boolean
    Public ToolView3 As Boolean

    Public ToolAdd2 As Boolean
    Public ToolSmoke2 As Boolean
    Public ToolSmoke3 As Boolean
    Public toolMonitor As Boolean
    Public toolMonitor2 As Boolean
    Public ToolText As Boolean

    Public ToolShowAll As Boolean
    Public btnMeasureItems As Boolean
    Public btnMeasureItems2 As Boolean

    Public ToolMoveAirways As Boolean
    Public AnimationX1 As Boolean
    Public AnimationX5 As Boolean
    Public AnimationX10 As Boolean
    Public AnimationSTOP As Boolean
    Public AnimationPlay As Boolean
    Public ToolMoveReferences As Boolean
    Public ToolMoveReferenceRotateZ As Boolean
    Public ToolMoveReferenceRotateX As Boolean
    Public ToolMoveReferenceRotateY As Boolean
    Public TextureMove As Boolean
    Public ToolMoveReferenceScale As Boolean
    Public TextureScaleRotate As Boolean
    Public PlaceRefuge As Boolean
    Public mainMenuSectionLevel As Boolean
    Public mainMenuSectionElevation As Boolean
    Public mainMenuSectionFence As Boolean
    Public toolSectionFence As Boolean
    Public toolSectionLevel As Boolean

    Public ToolAnnualFlywheelResults As Boolean
    Public ToolConstructGoaf As Boolean

    ''' <summary>
    ''' frameTimeTotal and frameCount are Double, so any ratio of them taken while frameCount is 0
    ''' gives NaN or Infinity instead of throwing.
    ''' </summary>
    Friend lastFrameTime As DateTime
    Friend frameTimeTotal As Double
    Friend frameCount As Double

    ''' <summary>
    ''' The peak frame limit
    ''' </summary>
    Public peakFrameLimit As Single
    Public CommandLineOpenFile As String
    Public CommandLineOpenFileVTP As String


    Private fileLoader As VentsimFileLoader

    Private isLoadingFile As Boolean

    Public askedOnceAboutCentrelinesLayerInheritance As Boolean
    Public askedOnceAboutCentrelinesStageInheritance As Boolean
    Public NetworkCheckBlocked As Boolean
    ''' <summary>
    ''' ReadOnly fixes only the reference. It can be assigned only in a constructor or initializer,
    ''' and the dictionary itself stays mutable. String keys are compared case-sensitively by
    ''' default.
    ''' </summary>
    Private ReadOnly uiForms As Dictionary(Of String, Form)

#End Region

#Region " Printer test "

    ''' <summary>
    ''' With WithEvents, assigning a new object moves the Handles-clause handlers to it, and
    ''' assigning Nothing detaches them.
    ''' </summary>
    Private WithEvents printImagePage As Printing.PrintDocument
#End Region

#Region " Autovent support "

    ''' <summary>
    ''' Each background calculation has a thread, a running flag, a complete flag and start and end
    ''' times; keep these in step when adding another. Elapsed time is EndTime minus StartTime: a
    ''' start at 10:00:00 and an end at 10:00:03.5 give 3.5 seconds.
    ''' </summary>
    Private impliedQuantityThread As Threading.Thread
    Public runningImpliedQuantityCalculation As Boolean
    Public completeImpliedQuantityCalculation As Boolean
    Public runningImpliedQuantityCalculationStartTime As DateTime
    Public runningImpliedQuantityCalculationEndTime As DateTime

    ''' <summary>
    ''' Dictionary.Add throws ArgumentException on a key already present, while assigning through
    ''' the indexer overwrites it. Choose the call to match whether repeat keys are expected.
    ''' </summary>
    Private visitedAirways As Dictionary(Of Integer, Boolean)
    ''' <summary>
    ''' Nodes that have been visited and their distnace away from the surface. It includes only the nodes that is on the path to the surface, not the rooms and it does not includes the first rooms encountered.
    ''' </summary>
    Public visitedFromSurface As Dictionary(Of Integer, Double)
    ''' <summary>
    ''' The visitedFromRefuge
    ''' </summary>
    Public visitedFromRefuge As Dictionary(Of Integer, Double)
    ''' <summary>
    ''' These follow the same grouping as the implied quantity fields, one set each for the surface,
    ''' refuge and worker capacity calculations.
    ''' </summary>
    Private escapeSurfaceThread As Threading.Thread
    Private escapeRefugeThread As Threading.Thread
    Private workerCapacityThread As Threading.Thread
    Public runningEscapeDistanceCalculationSurface As Boolean
    ''' <summary>
    ''' The runningEscapeDistanceCalculationRefuge
    ''' </summary>
    Public runningEscapeDistanceCalculationRefuge As Boolean
    Public runningWorkerCapacityCalculation As Boolean
    Public completeEscapeDistanceCalculationSurface As Boolean
    ''' <summary>
    ''' The completeEscapeDistanceCalculationRefuge
    ''' </summary>
    Public completeEscapeDistanceCalculationRefuge As Boolean
    Public completeWorkerCapacityCalculation As Boolean
    Public runningEscapeDistanceCalculationSurfaceStartTime As DateTime
    ''' <summary>
    ''' The runningEscapeDistanceCalculationRefugeStartTime
    ''' </summary>
    Public runningEscapeDistanceCalculationRefugeStartTime As DateTime
    Public runningWorkerCapacityCalculationStartTime As DateTime
    Public runningEscapeDistanceCalculationSurfaceEndTime As DateTime
    ''' <summary>
    ''' The runningEscapeDistanceCalculationRefugeEndTime
    ''' </summary>
    Public runningEscapeDistanceCalculationRefugeEndTime As DateTime
    Public runningWorkerCapacityCalculationEndTime As DateTime

    Private liveViewDialog As dlgLiveView
    Private storedSelection As List(Of Integer)

    ''' <summary>
    ''' The airways selected for editing; Nothing while none is, and the status bar then shows no
    ''' offset.
    ''' </summary>
    Public editSelection As List(Of Integer)

#End Region

#Region " Monitors and timers "

    ''' <summary>
    ''' Windows Forms timers tick on the UI thread through the message loop. Ticks never overlap
    ''' each other or other UI handlers, and they are delayed while the UI thread is busy.
    ''' </summary>
    Public WithEvents TimerConnect As System.Windows.Forms.Timer

    Public WithEvents TimerSensorUpdater As System.Windows.Forms.Timer
    Public WithEvents USBTimer As System.Windows.Forms.Timer
    Public WithEvents TimerHighlightFlash As System.Windows.Forms.Timer
    Public WithEvents ZoomTimer As System.Windows.Forms.Timer
    Public WithEvents TimerAutoSim As System.Windows.Forms.Timer
    Public WithEvents TimerMouseClick As System.Windows.Forms.Timer
    Public WithEvents TimerAutoSave As System.Windows.Forms.Timer
    Public WithEvents TimerScrollWheelComplete As System.Windows.Forms.Timer
    Public WithEvents timerSplashKill As System.Windows.Forms.Timer


    Public WithEvents MouseHoverer As System.Windows.Forms.Timer

    Public WithEvents TimerSimulationUpdater As System.Windows.Forms.Timer

    ''' <summary>
    ''' The networkTimer
    ''' </summary>
    Public WithEvents NetworkTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' The timerLicenseChange
    ''' </summary>
    Public WithEvents timerLicenseChange As System.Windows.Forms.Timer
    Public WithEvents timerVideoFlash As System.Windows.Forms.Timer
    Public WithEvents TimerFlashStage As System.Windows.Forms.Timer
    Public WithEvents timerLicenseRecheck As System.Windows.Forms.Timer

    ''' <summary>
    ''' The timerFail
    ''' </summary>
    Public WithEvents timerFail As System.Windows.Forms.Timer

    ''' <summary>
    ''' The timerLicenseCheckFirst
    ''' </summary>
    Public WithEvents timerLicenseCheckFirst As System.Windows.Forms.Timer
    ''' <summary>
    ''' The timerLicenseCheckMidTerm
    ''' </summary>
    Public WithEvents timerLicenseCheckMidTerm As System.Windows.Forms.Timer
    ''' <summary>
    ''' The timerFinalLicenseCheck
    ''' </summary>
    Public WithEvents timerFinalLicenseCheck As System.Windows.Forms.Timer

    Public WithEvents TimerBorrowed As System.Windows.Forms.Timer
    Public WithEvents TimerAutoArchiveTick As System.Windows.Forms.Timer


#End Region

#Region " Dynamic sensor settings "

    ''' <summary>
    ''' Unlike the Windows Forms timers in this class, System.Timers.Timer raises Elapsed on a
    ''' thread-pool thread unless SynchronizingObject is set. Its handler must therefore not touch
    ''' controls directly.
    ''' </summary>
    Private sensorDemoTimer As System.Timers.Timer
    Public SensorDemoActivated As Boolean
    Private sensorDemoValue As Single

#End Region

#Region " Flashing "
    Public flashState2 As Boolean
    Public flashState As Boolean
    Private flashCounter As Integer
    Private flashStageCounter As Integer
    Private videoFlashCounter As Integer

#End Region

#Region " fields for Hub Model Loaded from Onedrive"

    Private lastOnedriveLoadTime As DateTime
    ''' <summary>
    ''' FileSystemWatcher raises its events on a thread-pool thread unless SynchronizingObject is
    ''' set. One file save can raise several Changed events in a row.
    ''' </summary>
    Friend WithEvents FileSystemWatcherOnedriveLoad As IO.FileSystemWatcher
    Public warnOnce As Boolean
#End Region

    ''' <summary>
    ''' Set once cleanup has run. Dispose must check it so that a second call does nothing.
    ''' </summary>
    Private disposedValue As Boolean

    ''' <summary>
    ''' Stops and releases the timers, the sensor demo timer and the file watcher the controller holds.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If disposedValue Then Return
        For Each timer As System.Windows.Forms.Timer In {TimerConnect, TimerSensorUpdater, USBTimer, TimerHighlightFlash, ZoomTimer,
                TimerAutoSim, TimerMouseClick, TimerAutoSave, TimerScrollWheelComplete, timerSplashKill, MouseHoverer,
                TimerSimulationUpdater, NetworkTimer, timerLicenseChange, timerVideoFlash, TimerFlashStage, timerLicenseRecheck,
                timerFail, timerLicenseCheckFirst, timerLicenseCheckMidTerm, timerFinalLicenseCheck, TimerBorrowed, TimerAutoArchiveTick}
            timer?.Dispose()
        Next
        sensorDemoTimer?.Dispose()
        FileSystemWatcherOnedriveLoad?.Dispose()
        disposedValue = True
    End Sub

    Private mEditDisplayForm As IVentSimEditPropertiesDisplay

End Class
