''' <summary>
''' The contract the main window exposes to the rest of the UI. Form returns the underlying
''' Windows Forms window.
''' </summary>
Public Interface IMainForm
    Function TitleBarString() As String
    ReadOnly Property Form As Form

    ''' <summary>
    ''' Visual Basic bakes optional default values into each calling assembly. Changing a
    ''' default here leaves callers compiled earlier still passing the old value.
    ''' </summary>
    Sub SetCursor(Optional orientationVertical As Integer = 0)
    Sub SetShortMenuDefault(Optional keyShortcutPressed As Boolean = False)
    ReadOnly Property DefaultScreenModeType As ScreenModeType
    Sub SetShortMenu(sMode As ScreenModeType, Optional keyShortcutPressed As Boolean = False)
    Sub HideEditWindow()
    Function IsEditFormShown() As Boolean
    Sub licenseMenusApply()
    Sub SetRecentFiles()
    Sub cmbStageFocus()
    Sub UpdateUIOptions()
    Sub UpdateUIOnIdle()
    Sub PostShown()
    Sub ShowEditForm()
    Sub SetCheckedBoxes()
    Sub UpdateWindows()
    Sub ResetEditForm()
    Sub UpdateStatusBar()
    Sub SetMenuViews()
    Sub PopulateStages(retainPosition As Boolean)
    Sub PopulateToolBlockMenu()
    Function HideFloatingEditForm() As Boolean
    Sub EnableAnnualThermalFlywheelResults()
    Sub EnableDustProfileResults()
    Sub StatusChangeEvent(sender As Object, e As ChasmLicensing.CustomEventArgs)
    Sub ReSetSelectionAndDrawCheck()
    Sub UpdateModelExplorer()
    Sub ClearBlockToolImages()
    Sub NextStage()
    Sub PreviousStage()
    ''' <summary>
    ''' Recalculates what follows from the surface environment (gSimEnvironment) after a settings
    ''' page changed it.
    ''' </summary>
    Sub CalculateEnvironmentValues()

    ''' <summary>
    ''' The live view's running mine, the display locks taken around
    ''' it and the sound player, which dlgLiveView reads.
    ''' </summary>
    Property CurMine As LiveMine
    ReadOnly Property myPlayer1 As System.Media.SoundPlayer
    Sub Lock(id As Integer, holder As Integer)
    Sub Unlock(id As Integer)

    ''' <summary>
    ''' The window's controller, whose ParentForm is this window.
    ''' </summary>
    ReadOnly Property Controller As MainFormController
End Interface
