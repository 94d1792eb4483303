' Runs the main window's startup and the handlers behind its menus. The form's constructor
' publishes the form through two globals. The Load handler then creates the tool windows, checks
' the licence key, falls back to an expired-evaluation licence when no module is licensed, and
' restores the tile and modelling menu ticks from saved settings. Members of IMainForm let the
' rest of the program reach the form: they hand licence menu work to clsLicenceMenus, move through
' the stage combo and recalculate the environment. Menu clicks open dialogs in one of two ways.
' Modal ones are made fresh and disposed each time, while a few modeless ones are kept in fields
' and shown again.
Imports System.ComponentModel
Imports CyreVan
Imports Zalnorex.Data
Imports ZalnorexLicensing
Imports ZalnorexNoteForms
Imports WeifenLuo.WinFormsUI.Docking
Imports QualaTro


Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both windows are declared WithEvents, so any handler bound to them follows the instance each
    ''' field holds; replacing the instance moves those handlers to the new window.
    ''' </summary>
    Private WithEvents EditFormToolWindow As EditToolWindow
    Private WithEvents ModelExplorerFormToolWindow As EditToolWindow

    ''' <summary>
    ''' Created in mainForm_Load and set to hide on close, so the one instance can be shown again.
    ''' </summary>
    Private AdvancedToolWindow As SelectionHierarchalAdvancedToolWindow
    Private ModelExplorerFrame As ProbeExplorer
    Private ModelStatisticsFrame As ModelStatistics
    Private CustomLegendFrame As CustomLegendForm

    ''' <summary>
    ''' The controller is built with this form as its parent when the form's field initialisers run,
    ''' which comes before InitializeComponent in the constructor body.
    ''' </summary>
    Public ReadOnly Property Controller As New MainFormController With {.ParentForm = Me} Implements IMainForm.Controller

    ''' <summary>
    ''' The globals are set only after the components and licence menus exist, so code that reaches
    ''' the form through gFrmMain or VentsimMainForm finds its controls already built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        InitializeLicenceMenus()
        gFrmMain = Me
        VentsimMainForm = Me
    End Sub

    ''' <summary>
    ''' Every message goes to the base handler unchanged.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        ' Listen for operating system messages.
        MyBase.WndProc(m)

    End Sub

    Private Sub OnMainFormActivated(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    ''' <summary>
    ''' All of the load work sits in one Try, so the first exception ends it and is passed to
    ''' logException with True. For example, if CheckLicenseKey throws, the advanced window,
    ''' explorer, statistics and legend frames are not created, and the menu ticks keep their
    ''' designer values.
    ''' </summary>
    Public Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            EditFormToolWindow = New EditToolWindow

            ' The edit window already exists when the licence key is checked.
            CheckLicenseKey()

            ' SetOptionsForAdvancedSelector dereferences AdvancedToolWindow, so it has to run
            ' after this assignment.
            AdvancedToolWindow = New SelectionHierarchalAdvancedToolWindow() With {.MainForm = Me}
            SetOptionsForAdvancedSelector()

            ModelExplorerFrame = New ProbeExplorer


            ModelStatisticsFrame = New ModelStatistics

            CustomLegendFrame = New CustomLegendForm


            ' The module list is read after CheckLicenseKey has run. An empty list (Count 0) marks
            ' the licence as an expired evaluation and reapplies the licence menus.
            If licencedModulesList.Count < 1 Then
                HandleNoLicencedModules()
            End If

            ' The stored size is applied before the window is maximised, so restoring the window
            ' brings it back to ventsimWidth by ventsimHeight.
            Me.Size = New System.Drawing.Size(ventsimWidth, ventsimHeight)
            Me.WindowState = FormWindowState.Maximized

            ' Settings come back as strings with "0" as the default, and CBool turns them into
            ' booleans: "0" gives False, and "1" or "True" gives True. A string that is neither
            ' numeric nor boolean throws InvalidCastException, which the Catch below logs, and the
            ' remaining ticks are then skipped.
            SideBySidezOrderSimulationMenuItem.Checked = CBool(GetSettingString("sideBySide", "0"))

            fourPanelTileMenuItem.Checked = CBool(GetSettingString("FourPanel", "0"))
            sideBySideZOrderSimMenuItem.Checked = CBool(GetSettingString("sideBySideZOrder", "0"))
            ' When nextgenEnabled is False the item is left unticked, and the saved value is not
            ' even read.
            nextGenModelingMenuItem.Checked = If(nextgenEnabled, CBool(GetSettingString("nextgenModel", "0")), False)

        Catch ex As Exception
            logException(ex, True)
        End Try

    End Sub

    Private Sub InitializeDockingLayout()

    End Sub

    Private Function GetDockContentFromPersistString(ByVal e As String) As IDockContent
        Return Nothing
    End Function

    Public Function GetEditForm() As EditToolWindow
        Return Nothing
    End Function

    Public Sub UpdateModelExplorer() Implements IMainForm.UpdateModelExplorer

    End Sub

    Public Function IsModelExplorerFormShown() As Boolean
        Return True
    End Function

    Public Sub ShowModelExplorerForm()

    End Sub

    Public Function GetModelExplorerForm() As EditToolWindow
        Return Nothing
    End Function

    Private Sub OnToolWindowShown(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnPanelResized(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnMainFormClosing(ByVal e As Object, ByVal m As FormClosingEventArgs)

    End Sub

    Private Sub OnFormClosingSaveState(ByVal e As Object, ByVal m As FormClosingEventArgs)

    End Sub

    Private Sub OnMainFormClosed(ByVal e As Object, ByVal m As System.Windows.Forms.FormClosedEventArgs)

    End Sub

    Private Sub SaveDockingLayout()

    End Sub

    Private Sub OnSettingsFormClosed(ByVal e As Object, ByVal m As System.Windows.Forms.FormClosedEventArgs)

    End Sub

    Private Sub OnTimerTick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnToolbarItemClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnStageChanged(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    ''' <summary>
    ''' With no licensed module the licence counts as expired, and the licence menus are set for
    ''' that state.
    ''' </summary>
    Private Sub HandleNoLicencedModules()
        clsStartup.sLicenseStatus = LicenseStatuss.EvaluationExpired
        licenseMenusApply()
    End Sub

    Private Sub OnDesignSurfacePaint(ByVal e As Object, ByVal m As PaintEventArgs)

    End Sub

    Private Sub OnMainFormKeyDown(ByVal e As Object, ByVal m As KeyEventArgs)

    End Sub

    Private Sub OnMainFormKeyUp(ByVal e As Object, ByVal m As KeyEventArgs)

    End Sub

    Private Function ShouldHandleKey(ByVal e As Keys) As Boolean
        Return True
    End Function

    Private Sub OnMainFormClosingConfirm(ByVal e As Object, ByVal m As CancelEventArgs)

    End Sub

    Private Sub ApplyUserSettings()

    End Sub

    Private Sub OnEditMenuOpening(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnPreviousStageClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnNextStageClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnCloneStageClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnExportClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnImportClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnPrintClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Public Sub menuOpenItem(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnUndoClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnRedoClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Public Sub menuNewItem(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub menuSaveItem(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Iterates all view forms and creates a menu for them to be opened
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateViewMenu() As ToolStripMenuItem
        ' Each call returns a new top-level item captioned "Load View"; this code adds no
        ' sub-items to it.
        Dim menu As ToolStripMenuItem = New ToolStripMenuItem With {.Text = "Load View"}


        Return menu
    End Function

    ''' <summary>
    ''' Loads a view based on the name of the view
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LoadViewClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Public Sub menuCloneFunction(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub menuPasteFunction(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnZoomInClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnZoomOutClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Public Sub menuMergeItem(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnRunSimulationClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnStopSimulationClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnOptionsClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnHelpClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnAboutClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnExitClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnZoomToFitClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnGridToggleClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnRulerToggleClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnStatusBarClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnToolBarClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnResetViewClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnSelectAllClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnDeleteSelectionClick(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Public Sub pressPlayButton(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnTimeStepChanged(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    Private Sub OnLayoutChanged(ByVal e As Object, ByVal m As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Both windows are closed and then shown again inside pnlDock. Neither field is checked for
    ''' Nothing here, so both must already hold windows when this is called.
    ''' </summary>
    Public Sub SetupDockingWIndows()
        EditFormToolWindow.Close()
        ModelExplorerFormToolWindow.Close()

        EditFormToolWindow.Show(pnlDock)
        ModelExplorerFormToolWindow.Show(pnlDock)

    End Sub

    ''' <summary>
    ''' Recovers after the docking layout fails to restore. The edit window gets CloseDynamic, while
    ''' the explorer window, if one exists, is closed and disposed and then replaced by a new
    ''' ModelExplorerForm docked in pnlDock.
    ''' </summary>
    Public Sub ErrorRestoringDockingPanelReInitialise()
        EditFormToolWindow.CloseDynamic()
        If ModelExplorerFormToolWindow IsNot Nothing Then
            ModelExplorerFormToolWindow.Close()
            ModelExplorerFormToolWindow.Dispose()
        End If
        ModelExplorerFormToolWindow = Nothing
        ModelExplorerFormToolWindow = New ModelExplorerForm

        ModelExplorerFormToolWindow.Show(pnlDock)

    End Sub

#Region " IMainForm "

    ''' <summary>
    ''' The title comes straight from the form's Text.
    ''' </summary>
    Public Function TitleBarString() As String Implements IMainForm.TitleBarString
        Return Me.Text
    End Function

    Public ReadOnly Property Form As Form Implements IMainForm.Form
        Get
            Return Me
        End Get
    End Property

    Public Sub SetCursor(Optional orientationVertical As Integer = 0) Implements IMainForm.SetCursor

    End Sub

    ''' <summary>
    ''' Passes the default mode, which is always zoom, into SetShortMenu along with the shortcut
    ''' flag.
    ''' </summary>
    Public Sub SetShortMenuDefault(Optional keyShortcutPressed As Boolean = False) Implements IMainForm.SetShortMenuDefault
        SetShortMenu(DefaultScreenModeType, keyShortcutPressed)
    End Sub

    Public ReadOnly Property DefaultScreenModeType As ScreenModeType Implements IMainForm.DefaultScreenModeType
        Get
            Return ScreenModeType.zoom
        End Get
    End Property

    Public Sub SetShortMenu(sMode As ScreenModeType, Optional keyShortcutPressed As Boolean = False) Implements IMainForm.SetShortMenu

    End Sub

    Public Sub HideEditWindow() Implements IMainForm.HideEditWindow
        ' Does nothing when the edit window has not been created yet.
        If EditFormToolWindow IsNot Nothing Then EditFormToolWindow.Hide()
    End Sub

    Public Function IsEditFormShown() As Boolean Implements IMainForm.IsEditFormShown
        ' Returns False both when the edit window has not been created and when it exists but is
        ' hidden.
        Return EditFormToolWindow IsNot Nothing AndAlso EditFormToolWindow.Visible
    End Function

    ''' <summary>
    ''' Hides and disables the menus the licence status does not allow.
    ''' </summary>
    Public Sub licenseMenusApply() Implements IMainForm.licenseMenusApply
        clsLicenceMenus.Apply()
    End Sub

    Public Sub SetRecentFiles() Implements IMainForm.SetRecentFiles

    End Sub

    Public Sub cmbStageFocus() Implements IMainForm.cmbStageFocus
        cmbStage.Focus()
    End Sub

    Public Sub UpdateUIOptions() Implements IMainForm.UpdateUIOptions

    End Sub

    Public Sub UpdateUIOnIdle() Implements IMainForm.UpdateUIOnIdle

    End Sub

    Public Sub PostShown() Implements IMainForm.PostShown

    End Sub

    Public Sub ShowEditForm() Implements IMainForm.ShowEditForm

    End Sub

    Public Sub SetCheckedBoxes() Implements IMainForm.SetCheckedBoxes

    End Sub

    Public Sub UpdateWindows() Implements IMainForm.UpdateWindows

    End Sub

    Public Sub ResetEditForm() Implements IMainForm.ResetEditForm

    End Sub

    Public Sub UpdateStatusBar() Implements IMainForm.UpdateStatusBar

    End Sub

    Public Sub SetMenuViews() Implements IMainForm.SetMenuViews

    End Sub

    Public Sub PopulateStages(retainPosition As Boolean) Implements IMainForm.PopulateStages

    End Sub

    Public Sub PopulateToolBlockMenu() Implements IMainForm.PopulateToolBlockMenu

    End Sub

    Public Function HideFloatingEditForm() As Boolean Implements IMainForm.HideFloatingEditForm
        Return False
    End Function

    Public Sub EnableAnnualThermalFlywheelResults() Implements IMainForm.EnableAnnualThermalFlywheelResults

    End Sub

    Public Sub EnableDustProfileResults() Implements IMainForm.EnableDustProfileResults

    End Sub

    ''' <summary>
    ''' A change of licence status sets the licence menus again.
    ''' </summary>
    Public Sub StatusChangeEvent(sender As Object, e As ChasmLicensing.CustomEventArgs) Implements IMainForm.StatusChangeEvent
        clsLicenceMenus.StatusChangeEvent(sender, e)
    End Sub

    Public Sub ReSetSelectionAndDrawCheck() Implements IMainForm.ReSetSelectionAndDrawCheck

    End Sub

    Public Sub ClearBlockToolImages() Implements IMainForm.ClearBlockToolImages

    End Sub

    ''' <summary>
    ''' Moves the stage combo to the next stage; at the last stage it stays.
    ''' </summary>
    Public Sub NextStage() Implements IMainForm.NextStage
        ' With three stages and index 2, the test 2 < 2 fails, so the selection stays put. With no
        ' selection (-1) and some items, the selection moves to index 0. With an empty combo, -1 <
        ' -1 fails and nothing changes.
        If cmbStage.SelectedIndex < cmbStage.Items.Count - 1 Then cmbStage.SelectedIndex += 1
    End Sub

    ''' <summary>
    ''' Moves the stage combo to the previous stage; at the first stage it stays.
    ''' </summary>
    Public Sub PreviousStage() Implements IMainForm.PreviousStage
        ' Index 0 or -1 (no selection) leaves the combo unchanged; any higher index steps back by
        ' one.
        If cmbStage.SelectedIndex > 0 Then cmbStage.SelectedIndex -= 1
    End Sub

    ''' <summary>
    ''' Recalculates the surface barometric pressure from the environment's elevation and lapse rate.
    ''' </summary>
    Public Sub CalculateEnvironmentValues() Implements IMainForm.CalculateEnvironmentValues
        gSimEnvironment.SetbaseBarometrickPa()
    End Sub

    ''' <summary>
    ''' Docking options for the advanced selection window: it hides rather than closes, so the
    ''' same instance can be shown again.
    ''' </summary>
    Private Sub SetOptionsForAdvancedSelector()
        AdvancedToolWindow.HideOnClose = True
    End Sub

#End Region

#Region " Dialogs opened from the menus "

    ' Windows that only hide when closed: one of each is kept and shown again beside the main
    ' window, with what was entered in it.
    Private fileNote As frmFileNote
    Private advancedSelect As dlgAdvancedSelect
    Private scaleManager As dlgScaleManager
    Private errorCheck As dlgError

    ''' <summary>
    ''' Modal dialogs in this region are created fresh on each click and shown with this form as
    ''' owner. Using disposes them once ShowDialog returns, so nothing typed into them carries over
    ''' to the next click.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Using dialog As New frmAboutBox()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mnuCavingBlastSimulation_Click(sender As Object, e As EventArgs) Handles mnuCavingBlastSimulation.Click
        Using dialog As New dlgCavingBlast()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReferenceToolStripMenuItem.Click
        Using dialog As New frmReferenceManager()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuFileNote_Click(sender As Object, e As EventArgs) Handles MenuFileNote.Click
        ' Only a field that is still Nothing gets a new window. Later clicks therefore depend on
        ' the note window hiding rather than disposing when it is closed.
        If fileNote Is Nothing Then fileNote = New frmFileNote()
        fileNote.Show(Me)
    End Sub

    ' One Select window floats beside the main window; closed (Alt+F4), it is disposed, and the
    ' menu makes a new one.
    Private selectWindow As frmSelect

    Private Sub SelectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectToolStripMenuItem.Click
        ' Unlike the other kept windows, a disposed Select window is also replaced, so closing it
        ' never leaves a dead instance behind the menu.
        If selectWindow Is Nothing OrElse selectWindow.IsDisposed Then selectWindow = New frmSelect()
        selectWindow.Show(Me)
    End Sub

    Private Sub AdvancedSelectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdvancedSelectToolStripMenuItem.Click
        If advancedSelect Is Nothing Then
            advancedSelect = New dlgAdvancedSelect()
            ' InitLists runs only when the window is first created. Later clicks show the same
            ' instance with the lists it already holds.
            advancedSelect.InitLists()
        End If
        advancedSelect.Show(Me)
    End Sub

    Private Sub OpenEULAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenEULAToolStripMenuItem.Click
        Using dialog As New ViewEULA()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub BuildVentDuctToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BuildVentDuctToolStripMenuItem.Click
        Using dialog As New frmDuctBuild()
            ' ShowData fills the dialog before it is shown modally.
            dialog.ShowData()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub AuditToolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AuditToolToolStripMenuItem.Click
        Using dialog As New Audit()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub DynamicScriptToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DynamicScriptToolStripMenuItem1.Click
        Using dialog As New dlgDynamicScript()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ViewScaleManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewScaleManagerToolStripMenuItem.Click
        If scaleManager Is Nothing Then scaleManager = New dlgScaleManager()
        scaleManager.Show(Me)
    End Sub

    Private Sub AnnualFlywheelResultsTool_Click(sender As Object, e As EventArgs) Handles AnnualFlywheelResultsTool.Click
        Using dialog As New dlgAnnualFlywheelResults()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub VMSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VMSToolStripMenuItem.Click
        Using dialog As New frmVMS()
            dialog.ShowDialog(Me)
            ' The load error is read after the dialog has closed but before it is disposed, and it
            ' is logged the same way as failures in mainForm_Load.
            If dialog.LoadError IsNot Nothing Then logException(dialog.LoadError, True)
        End Using
    End Sub

    Private Sub EscapeRoutesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EscapeRoutesToolStripMenuItem.Click
        Using dialog As New dlgEscapeRoutes()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ToolConstructRoomFreeForm_Click(sender As Object, e As EventArgs) Handles ToolConstructRoomFreeForm.Click
        Using dialog As New dlgCreateRoom()
            ' The room dialog starts each time with a new, empty point list.
            dialog.RoomPoints = New List(Of PointF)
            dialog.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' The defaults editor stays open beside the main window, which it redraws as settings change.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        ' A new defaults editor is opened on every click and no reference to it is kept. SetGrid
        ' runs after Show and receives the menu item's caption and this form.
        Dim editor As New frmDefaults()
        editor.Show(Me)
        editor.SetGrid(OptionsToolStripMenuItem.Text, Me)
    End Sub

    Private Sub CheckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckToolStripMenuItem.Click
        ' The error list hides itself when it first loads, so it is loaded once before it is shown.
        If errorCheck Is Nothing Then
            errorCheck = New dlgError()
            ' On the first click Show is called twice: once here for the initial load, and once
            ' more below.
            errorCheck.Show(Me)
        End If
        errorCheck.Show(Me)
    End Sub

    ''' <summary>
    ''' The spreadsheet stays open beside the model; it is built from the active view once the flag
    ''' says a window is there, and the flag is cleared when it closes.
    ''' </summary>
    Private Sub SpreadsheetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpreadsheetToolStripMenuItem.Click
        ' The flag is set before the sheet is constructed, so its constructor and
        ' BuildDefaultSpreadSheet already see it as True. Each click opens another sheet.
        TheApp.SpredsheetWindowIsCreated = True
        Dim sheet As New Spreadsheet()
        ' The parameterless lambda is accepted as a FormClosed handler through relaxed delegate
        ' conversion; it only clears the flag.
        AddHandler sheet.FormClosed, Sub() TheApp.SpredsheetWindowIsCreated = False
        sheet.BuildDefaultSpreadSheet()
        sheet.Show(Me)
    End Sub

    Private Sub LevelsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LevelsToolStripMenuItem.Click
        Using dialog As New frmLevels()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub UnitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitsToolStripMenuItem.Click
        Using dialog As New frmUnit()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub menuImport_Click(sender As Object, e As EventArgs) Handles menuImport.Click
        ' The import dialog is given a new DXF importer on each click.
        Using dialog As New frmImport(New DxfFilesImporter())
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub menuPrint_Click(sender As Object, e As EventArgs) Handles menuPrint.Click
        ' The preview dialog receives this form both as a constructor argument and as its modal
        ' owner.
        Using dialog As New CustomPrintPreviewDialog(Me)
            dialog.ShowDialog(Me)
        End Using
    End Sub

#End Region

End Class
