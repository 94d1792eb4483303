Imports WeifenLuo.WinFormsUI.Docking
Imports VentsimUI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form
    Implements IMainForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Creates the controls the fields below declare: each menu item goes under the menu or
    ''' drop-down whose field comes before it; buttons, the separators after them and the stage
    ''' combo go on SimStrip, status labels on StatusStrip, and the dock panel fills the rest of the
    ''' window. A split button with no items of its own drops down the options menu its name pairs
    ''' it with.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.MainMenu = New VentsimUI.MenuStripEx()
        Me.menuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMerge = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepFile3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveNewMaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnlinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSaveDefaults = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuInherit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuExportDXF = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuTitleNote = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFileNote = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepFile2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSepRecent = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRecent1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecent2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecent3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecent4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecent5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecent6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuLoadDemo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MetalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimpleSolidsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripSeparator()
        Me.OtherExamplesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sep146 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.EvalFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyAirwaysToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuClone = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewAirwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuNewInheritConnection = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuNewDefaults = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuNewCopied = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.FitAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuickViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickViewSaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearQuickViewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripSeparator()
        Me.NextViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToClipboardAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetEditGridCentreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowAllElevationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowAllLayersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuNoFlow = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuExclude = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFlowSim = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuHeat = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuContaminant = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecircSim = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFinancialSim = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepRun1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SensorsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SensorsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripSeparator()
        Me.MonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenerateTestDataToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportStationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutVentLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.FansToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LevelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpreadsheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepTool1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SimplifyBindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddDuctToAirwayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.RotateCoordinatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwapAxisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MirrorXAxisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MirrorYAxisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReverseXAxisCoordinatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReverseYAxisCoodinatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripSeparator()
        Me.ScaleCoordinatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScaleReferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScaleAirwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LengthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FixAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnfixAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirwaysToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResequenceUniqueNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAirwayNameNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TroubleshootingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FansToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveUnneccessaryStoppingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepTool3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetNetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PresetValuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripSeparator()
        Me.mainMenuSetNaturalVent = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainMenuSetCompFlow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuWindow = New System.Windows.Forms.ToolStripMenuItem()
        Me.FitAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTipShow = New System.Windows.Forms.ToolTip(Me._components)
        Me.ToolAddOptionMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ToolGradient = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolFreeXYZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.BuildVentDuctToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolDrawRamp = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepRollback = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolConvert = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolConvertAny = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolDeleteOptionsMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ToolDeleteAirway = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolDeleteAirOutside = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolDeleteReferences = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolDeleteRefOutside = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.statusElevation = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusLevel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PL1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PL2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PL0 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PL3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PL4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblStatOther = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblStatusSimType = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolContamOptionMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.mnuContamSpread = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContamReverse = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContamSource = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContamDPM = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContamGas = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearContaminantsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolPlayOptionsMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.X1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.X5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.X10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STOPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.ToolMoveOptions = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ToolMoveAirways = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolMoveReferences = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolMoveReferenceRotateZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuLock = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.menuLockTarget = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSelectTransparency = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuReferences = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuVertical = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuIntercept = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDynaOptions = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.DynamicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyHiResToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDynaSmokeRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDynaGasRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDynaHeatRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimStatus2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ArrangeTiledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator()
        Me.AutoArrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDynaReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripSeparator()
        Me.statusAirwayCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFireOptions = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.mnuVentFireRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVentFireMultiSimRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuVentFireOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListEvents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResetEvents3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDynaDPM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuSimFire = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFinancialOptions = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.mnuFinancialQuick = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFinancialSelection = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFinancialGlobal = New System.Windows.Forms.ToolStripMenuItem()
        Me.FireDemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMultiDynaAir = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMultiDynaContam = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMultiDynaDPM = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMultiDynaGas = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMultiDynaHeat = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuItemLaunchVentlog = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSepVentlog = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuVentFireExplosion = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmoothEventDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuContamRadon = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDynaRadonRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMultiDynaRadon = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVector = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolBuildRollBack = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContamDust = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolSimDyna = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolSimFire = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.toolStripLocked = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.buttonPlay = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolAdd2 = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolDelete = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolMove = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolSimContaminant = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSave = New System.Windows.Forms.ToolStripButton()
        Me.CloneToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ApplyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparatorBeforeUndoRedoTool = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolNewWindow = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparatorAfterMeasureTool = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolView2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolCopy = New System.Windows.Forms.ToolStripButton()
        Me.ToolReverse = New System.Windows.Forms.ToolStripButton()
        Me.ToolInsert = New System.Windows.Forms.ToolStripButton()
        Me.ToolSmoke2 = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolSmoker = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolSmokeFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolFreshFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearContaminantsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolMonitor = New System.Windows.Forms.ToolStripButton()
        Me.ToolFilter = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparatorBeforeFinancialSimTool = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolSimRecirc = New System.Windows.Forms.ToolStripButton()
        Me.SimStrip = New VentsimUI.ToolStripEx()
        Me.TooSimFinancial = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.SimulationAccuracyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomSimulation = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator()
        Me.FastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalancedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator()
        Me.MessengerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTabletModeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearStationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolFan = New System.Windows.Forms.ToolStripButton()
        Me.ShowStationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeatToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiningCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlightPathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlightPathActivate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearPathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripSeparator()
        Me.PlaybackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlightLoopMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripSeparator()
        Me.FlightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolText = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripSeparator()
        Me.mainMenuSectionLevel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainMenuSectionFence = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolShowAll = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.toolShowAllBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolSectionLevel = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolSectionFence = New System.Windows.Forms.ToolStripMenuItem()
        Me.tooJacobian = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetLockOffsetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolVideo = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolVideoOptions = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.menuVidLive = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVidTimeLapse = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuOpenVidFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVidSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVidScreenCapture = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiFluxSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearSourcesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStages = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.RenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToSharedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToUniqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveOrderUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveOrderDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextureMoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextureScaleRotateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolMoveReferenceScale = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearRollbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoalMineTexturedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolRunMF = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ImportMultiFluxCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMFCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateMultiFluxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestVentsimActivationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateWithMultiFluxLicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportResultFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetIconPositionResistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetIconPositionsAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripSeparator()
        Me.MergeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripSeparator()
        Me.MergeAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCamera = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewCSVFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetSettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuDynaQuick = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuDynaBalanced = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuDynaDetailed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuDynaCustom = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDynaSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirflowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThermodynamicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContaminantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DynamicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DPMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExplosiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecirculationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnvironmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateSurfaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallGaps001ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediumGaps01ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargeGaps1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StaticScriptToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DynamicScriptToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThermoFlywheelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolLicenseShort = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuditToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripSeparator()
        Me.PlaceRefugeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeSplitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparatorBeforeStandardSimTool = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripSeparator()
        Me.FreeSplitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Free2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeSplitHighlightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncreaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsimHeat = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ContaminantToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DustToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DPMToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadonToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnlockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmbStage = New System.Windows.Forms.ToolStripComboBox()
        Me.mnuToolHideShow = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStageLock = New System.Windows.Forms.ToolStripButton()
        Me.mnuHeatSimOptions = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.StandardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripSeparator()
        Me.DailyFlywheelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvironmentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlywheelDailyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMeasureItems = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.mnuMeasureItems = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.btnMeasureDirect = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMeasureShort = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMeasureResist = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMeasureFree = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem95 = New System.Windows.Forms.ToolStripSeparator()
        Me.GraphToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TESTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Autosave1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMeasureHoriz = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecoveryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoBackupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem93 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackupFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TriggerBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem94 = New System.Windows.Forms.ToolStripSeparator()
        Me.TestmfireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OneDriveToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExplorerIntegrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDynaDust = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMultiDynaDust = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparatorBeforeDyanmicSim = New System.Windows.Forms.ToolStripSeparator()
        Me.toolNewMessageAvailable = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolMenuUpdateAvailable = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolMaintenanceLabel = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMeasureRoutes = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchematicTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnMeasureRefuge = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMeasureDuct = New System.Windows.Forms.ToolStripMenuItem()
        Me.PQCalTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlDock = New WeifenLuo.WinFormsUI.Docking.DockPanel()
        Me.ToolStripSeparatorBeforeMeasureTool = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparatorBeforeHVACTool = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolSelect = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvancedSelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolPan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PasteAirwaysFromClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrueCoordinatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocalCoordinatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConstructWaterwayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripDropDownButton6 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SelectReferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsimAir = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.mnuAirSimOptions = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.GradientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HardyCrossToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.AirSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirflowSetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfidenceSetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvironSetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfidenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AirwayBendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoalseekingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConstructRefugeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolButtonPerspective = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuSavedViews = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnualFlywheelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExplosivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMultiDynaExplosive = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeatSensitivityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.RecommendFanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAirwaysAnySegmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectShortestPathMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectShortestHorizontalMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem98 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem99 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem102 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem103 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem104 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.RunResistanceSensitivityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunHeatSensitivityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompareDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem97 = New System.Windows.Forms.ToolStripSeparator()
        Me.MoveModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveReferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.statusRoomCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusDoorCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.menuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentsimSupportForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MibeviaToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VODAssessmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FanSelectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelcomeScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.DisplayManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadSpanishManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadMessagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.SystemInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectXInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sep144 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuLicenseManager2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscapeRoutesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mibevia2018ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectRoomsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectDoorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem105 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveFireEventsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearFireMonitorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem106 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem107 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.PasteAirwaysFromClipboardIncludePresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem144 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem145 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestSensorWarningEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlarmMonitorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TESTToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolFree = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolContinuous = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolConstructRoomFreeForm = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolConstructRoomOrthogonal = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolConstructRoomSemiOrthogonal = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolConstructRoomRectangular = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolConstructDoor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolOpenCloseDoor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DemoDataGeneratorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FitAirwayToDXFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertFloorLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunQCalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.ApplyMultipliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearMultipliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.PermanentlyApplyMultipliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModelExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnualFlywheelResultsTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculateDistanceToRefugeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculateDistanceToSurfaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LegendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainMenuSetDryAirGas = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimulationSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectIrregularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullAirwayInsideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartOfAirwayInsideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorEscapeRouteDistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConstructConveyorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConstructOverpassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolOverpassSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlywheelAnnualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSecurity = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectShortestDuctMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCavingBlastSimulation = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGoafGasSimulation = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolConstructGoaf = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuctCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolUndoNew = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolRedoNew = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.ToolUndo = New System.Windows.Forms.ToolStripButton()
        Me.ToolRedo = New System.Windows.Forms.ToolStripButton()
        Me.UndoMenuItem01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewScaleManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiamondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetTextPositionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FanInteractionStallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentSimWebinarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentsimWebpageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EvalHelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequestUpdateMaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemExportMonitors = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertToOverpassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoAdjustAirwaySizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolMoveReferenceRotateX = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolMoveReferenceRotateY = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowUniqueAirwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectUniqueAirwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvertSelectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvertOptionAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvertOptionVisibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentStageAsNewModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetStageToDateMinedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBlock = New VentsimUI.ToolStripSplitButtonCheckable()
        Me.OpenEULAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CarbonTrackerStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyHighRes4KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyHighRes6KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyHighRes8KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyHighRes10KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyHighRes12KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyHighRes14KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyHighRes16KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreClearedSelectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreClearedEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TracksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAddNewActivityTrack = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateActivityTrackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuPrevStage = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuNextStage = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMeasureFollowAirflow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReduceProfilePresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.mainMenuSectionElevation = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainMenuUseRoughness = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiGoalseekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuNote = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenVentsimNOTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapStationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapLatestRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearStationsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapToModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConstructGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VAMStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModelWithoutReferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentStageAsNewModelWithoutReferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompareNOTEDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReduceProfilePresetsAggressiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SideBySidezOrderSimulationMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.fourPanelTileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sideBySideZOrderSimMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.nextGenModelingMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu.SuspendLayout()
        Me.SimStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        Me.MainMenu.Items.Add(Me.menuFile)
        Me.menuFile.Name = "menuFile"
        Me.menuFile.Text = "File"
        Me.menuFile.DropDownItems.Add(Me.menuNew)
        Me.menuNew.Name = "menuNew"
        Me.menuNew.Text = "New"
        Me.menuFile.DropDownItems.Add(Me.menuOpen)
        Me.menuOpen.Name = "menuOpen"
        Me.menuOpen.Text = "Open"
        Me.menuFile.DropDownItems.Add(Me.menuMerge)
        Me.menuMerge.Name = "menuMerge"
        Me.menuMerge.Text = "Merge"
        Me.menuFile.DropDownItems.Add(Me.menuSave)
        Me.menuSave.Name = "menuSave"
        Me.menuSave.Text = "Save"
        Me.menuFile.DropDownItems.Add(Me.menuSaveAs)
        Me.menuSaveAs.Name = "menuSaveAs"
        Me.menuSaveAs.Text = "Save As"
        Me.menuFile.DropDownItems.Add(Me.SepFile3)
        Me.menuFile.DropDownItems.Add(Me.LinkToolStripMenuItem)
        Me.LinkToolStripMenuItem.Name = "LinkToolStripMenuItem"
        Me.LinkToolStripMenuItem.Text = "Link"
        Me.menuFile.DropDownItems.Add(Me.mnuSaveNewMaster)
        Me.mnuSaveNewMaster.Name = "mnuSaveNewMaster"
        Me.mnuSaveNewMaster.Text = "Save New Master"
        Me.menuFile.DropDownItems.Add(Me.LinkToolStripMenuItem1)
        Me.LinkToolStripMenuItem1.Name = "LinkToolStripMenuItem1"
        Me.LinkToolStripMenuItem1.Text = "Link"
        Me.menuFile.DropDownItems.Add(Me.UnlinkToolStripMenuItem)
        Me.UnlinkToolStripMenuItem.Name = "UnlinkToolStripMenuItem"
        Me.UnlinkToolStripMenuItem.Text = "Unlink"
        Me.menuFile.DropDownItems.Add(Me.ToolStripMenuItem39)
        Me.menuFile.DropDownItems.Add(Me.UpdateToolStripMenuItem)
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Text = "Update"
        Me.menuFile.DropDownItems.Add(Me.menuSaveDefaults)
        Me.menuSaveDefaults.Name = "menuSaveDefaults"
        Me.menuSaveDefaults.Text = "Save Defaults"
        Me.menuFile.DropDownItems.Add(Me.ResetToolStripMenuItem)
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Text = "Reset"
        Me.menuFile.DropDownItems.Add(Me.ToolSave)
        Me.ToolSave.Name = "ToolSave"
        Me.ToolSave.Text = "Save"
        Me.menuFile.DropDownItems.Add(Me.ToolStripMenuItem41)
        Me.menuFile.DropDownItems.Add(Me.ReloadToolStripMenuItem)
        Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
        Me.ReloadToolStripMenuItem.Text = "Reload"
        Me.menuFile.DropDownItems.Add(Me.menuInherit)
        Me.menuInherit.Name = "menuInherit"
        Me.menuInherit.Text = "Inherit"
        Me.menuFile.DropDownItems.Add(Me.ToolStripMenuItem43)
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Text = "ToolStripMenuItem43"
        Me.menuFile.DropDownItems.Add(Me.ExportToolStripMenuItem)
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Text = "Export"
        Me.menuFile.DropDownItems.Add(Me.ToolStripMenuItem44)
        Me.menuFile.DropDownItems.Add(Me.ViewToolStripMenuItem)
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Text = "View"
        Me.menuFile.DropDownItems.Add(Me.RefreshToolStripMenuItem)
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        Me.menuFile.DropDownItems.Add(Me.ToolStripMenuItem45)
        Me.menuFile.DropDownItems.Add(Me.ClearToolStripMenuItem1)
        Me.ClearToolStripMenuItem1.Name = "ClearToolStripMenuItem1"
        Me.ClearToolStripMenuItem1.Text = "Clear"
        Me.menuFile.DropDownItems.Add(Me.CompareToolStripMenuItem)
        Me.CompareToolStripMenuItem.Name = "CompareToolStripMenuItem"
        Me.CompareToolStripMenuItem.Text = "Compare"
        Me.menuFile.DropDownItems.Add(Me.ToolStripSeparator2)
        Me.menuFile.DropDownItems.Add(Me.menuImport)
        Me.menuImport.Name = "menuImport"
        Me.menuImport.Text = "Import"
        Me.menuFile.DropDownItems.Add(Me.menuExport)
        Me.menuExport.Name = "menuExport"
        Me.menuExport.Text = "Export"
        Me.menuFile.DropDownItems.Add(Me.MenuExportDXF)
        Me.MenuExportDXF.Name = "MenuExportDXF"
        Me.MenuExportDXF.Text = "Export DXF"
        Me.menuFile.DropDownItems.Add(Me.ReferenceToolStripMenuItem)
        Me.ReferenceToolStripMenuItem.Name = "ReferenceToolStripMenuItem"
        Me.ReferenceToolStripMenuItem.Text = "Reference"
        Me.menuFile.DropDownItems.Add(Me.ToolStripSeparator1)
        Me.menuFile.DropDownItems.Add(Me.menuTitleNote)
        Me.menuTitleNote.Name = "menuTitleNote"
        Me.menuTitleNote.Text = "Title Note"
        Me.menuFile.DropDownItems.Add(Me.MenuFileNote)
        Me.MenuFileNote.Name = "MenuFileNote"
        Me.MenuFileNote.Text = "File Note"
        Me.menuFile.DropDownItems.Add(Me.SepFile2)
        Me.menuFile.DropDownItems.Add(Me.menuPrint)
        Me.menuPrint.Name = "menuPrint"
        Me.menuPrint.Text = "Print"
        Me.menuFile.DropDownItems.Add(Me.mnuSepRecent)
        Me.menuFile.DropDownItems.Add(Me.mnuRecent1)
        Me.mnuRecent1.Name = "mnuRecent1"
        Me.mnuRecent1.Text = "Recent1"
        Me.menuFile.DropDownItems.Add(Me.mnuRecent2)
        Me.mnuRecent2.Name = "mnuRecent2"
        Me.mnuRecent2.Text = "Recent2"
        Me.menuFile.DropDownItems.Add(Me.mnuRecent3)
        Me.mnuRecent3.Name = "mnuRecent3"
        Me.mnuRecent3.Text = "Recent3"
        Me.menuFile.DropDownItems.Add(Me.mnuRecent4)
        Me.mnuRecent4.Name = "mnuRecent4"
        Me.mnuRecent4.Text = "Recent4"
        Me.menuFile.DropDownItems.Add(Me.mnuRecent5)
        Me.mnuRecent5.Name = "mnuRecent5"
        Me.mnuRecent5.Text = "Recent5"
        Me.menuFile.DropDownItems.Add(Me.mnuRecent6)
        Me.mnuRecent6.Name = "mnuRecent6"
        Me.mnuRecent6.Text = "Recent6"
        Me.menuFile.DropDownItems.Add(Me.ToolStripMenuItem6)
        Me.menuFile.DropDownItems.Add(Me.MnuLoadDemo)
        Me.MnuLoadDemo.Name = "MnuLoadDemo"
        Me.MnuLoadDemo.Text = "Load Demo"
        Me.menuFile.DropDownItems.Add(Me.MetalToolStripMenuItem)
        Me.MetalToolStripMenuItem.Name = "MetalToolStripMenuItem"
        Me.MetalToolStripMenuItem.Text = "Metal"
        Me.menuFile.DropDownItems.Add(Me.CoalToolStripMenuItem)
        Me.CoalToolStripMenuItem.Name = "CoalToolStripMenuItem"
        Me.CoalToolStripMenuItem.Text = "Coal"
        Me.menuFile.DropDownItems.Add(Me.SimpleSolidsMenuItem)
        Me.SimpleSolidsMenuItem.Name = "SimpleSolidsMenuItem"
        Me.SimpleSolidsMenuItem.Text = "Simple Solids"
        Me.menuFile.DropDownItems.Add(Me.ToolStripMenuItem32)
        Me.menuFile.DropDownItems.Add(Me.OtherExamplesToolStripMenuItem)
        Me.OtherExamplesToolStripMenuItem.Name = "OtherExamplesToolStripMenuItem"
        Me.OtherExamplesToolStripMenuItem.Text = "Other Examples"
        Me.menuFile.DropDownItems.Add(Me.sep146)
        Me.menuFile.DropDownItems.Add(Me.menuRegister)
        Me.menuRegister.Name = "menuRegister"
        Me.menuRegister.Text = "Register"
        Me.menuFile.DropDownItems.Add(Me.EvalFileMenuItem)
        Me.EvalFileMenuItem.Name = "EvalFileMenuItem"
        Me.EvalFileMenuItem.Text = "Eval File"
        Me.menuFile.DropDownItems.Add(Me.CloseToolStripMenuItem)
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Text = "Close"
        Me.menuFile.DropDownItems.Add(Me.menuExit)
        Me.menuExit.Name = "menuExit"
        Me.menuExit.Text = "Exit"
        Me.MainMenu.Items.Add(Me.menuEdit)
        Me.menuEdit.Name = "menuEdit"
        Me.menuEdit.Text = "Edit"
        Me.menuEdit.DropDownItems.Add(Me.ToolStripMenuItem1)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        Me.menuEdit.DropDownItems.Add(Me.ToolStripMenuItem2)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
        Me.menuEdit.DropDownItems.Add(Me.ToolStripSeparator14)
        Me.menuEdit.DropDownItems.Add(Me.CopyAirwaysToClipboardToolStripMenuItem)
        Me.CopyAirwaysToClipboardToolStripMenuItem.Name = "CopyAirwaysToClipboardToolStripMenuItem"
        Me.CopyAirwaysToClipboardToolStripMenuItem.Text = "Copy Airways To Clipboard"
        Me.menuEdit.DropDownItems.Add(Me.ToolStripSeparator15)
        Me.menuEdit.DropDownItems.Add(Me.menuClone)
        Me.menuClone.Name = "menuClone"
        Me.menuClone.Text = "Clone"
        Me.menuEdit.DropDownItems.Add(Me.menuPaste)
        Me.menuPaste.Name = "menuPaste"
        Me.menuPaste.Text = "Paste"
        Me.menuEdit.DropDownItems.Add(Me.OptionsToolStripMenuItem)
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "Options"
        Me.menuEdit.DropDownItems.Add(Me.ToolStripMenuItem20)
        Me.menuEdit.DropDownItems.Add(Me.NewAirwaysToolStripMenuItem)
        Me.NewAirwaysToolStripMenuItem.Name = "NewAirwaysToolStripMenuItem"
        Me.NewAirwaysToolStripMenuItem.Text = "New Airways"
        Me.menuEdit.DropDownItems.Add(Me.menuNewInheritConnection)
        Me.menuNewInheritConnection.Name = "menuNewInheritConnection"
        Me.menuNewInheritConnection.Text = "New Inherit Connection"
        Me.menuEdit.DropDownItems.Add(Me.MenuNewDefaults)
        Me.MenuNewDefaults.Name = "MenuNewDefaults"
        Me.MenuNewDefaults.Text = "New Defaults"
        Me.menuEdit.DropDownItems.Add(Me.MenuNewCopied)
        Me.MenuNewCopied.Name = "MenuNewCopied"
        Me.MenuNewCopied.Text = "New Copied"
        Me.menuEdit.DropDownItems.Add(Me.ToolStripMenuItem12)
        Me.menuEdit.DropDownItems.Add(Me.FindToolStripMenuItem)
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Text = "Find"
        Me.menuEdit.DropDownItems.Add(Me.ToolStripMenuItem21)
        Me.menuEdit.DropDownItems.Add(Me.SelectAllToolStripMenuItem1)
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        Me.MainMenu.Items.Add(Me.menuView)
        Me.menuView.Name = "menuView"
        Me.menuView.Text = "View"
        Me.menuView.DropDownItems.Add(Me.FitAllToolStripMenuItem1)
        Me.FitAllToolStripMenuItem1.Name = "FitAllToolStripMenuItem1"
        Me.FitAllToolStripMenuItem1.Text = "Fit All"
        Me.menuView.DropDownItems.Add(Me.ShowAllToolStripMenuItem1)
        Me.ShowAllToolStripMenuItem1.Name = "ShowAllToolStripMenuItem1"
        Me.ShowAllToolStripMenuItem1.Text = "Show All"
        Me.menuView.DropDownItems.Add(Me.ResetDisplayToolStripMenuItem)
        Me.ResetDisplayToolStripMenuItem.Name = "ResetDisplayToolStripMenuItem"
        Me.ResetDisplayToolStripMenuItem.Text = "Reset Display"
        Me.menuView.DropDownItems.Add(Me.ToolStripMenuItem8)
        Me.menuView.DropDownItems.Add(Me.QuickViewToolStripMenuItem)
        Me.QuickViewToolStripMenuItem.Name = "QuickViewToolStripMenuItem"
        Me.QuickViewToolStripMenuItem.Text = "Quick View"
        Me.menuView.DropDownItems.Add(Me.QuickViewSaveToolStripMenuItem)
        Me.QuickViewSaveToolStripMenuItem.Name = "QuickViewSaveToolStripMenuItem"
        Me.QuickViewSaveToolStripMenuItem.Text = "Quick View Save"
        Me.menuView.DropDownItems.Add(Me.ClearQuickViewsToolStripMenuItem)
        Me.ClearQuickViewsToolStripMenuItem.Name = "ClearQuickViewsToolStripMenuItem"
        Me.ClearQuickViewsToolStripMenuItem.Text = "Clear Quick Views"
        Me.menuView.DropDownItems.Add(Me.ClearAllToolStripMenuItem1)
        Me.ClearAllToolStripMenuItem1.Name = "ClearAllToolStripMenuItem1"
        Me.ClearAllToolStripMenuItem1.Text = "Clear All"
        Me.menuView.DropDownItems.Add(Me.ToolStripMenuItem30)
        Me.menuView.DropDownItems.Add(Me.NextViewToolStripMenuItem)
        Me.NextViewToolStripMenuItem.Name = "NextViewToolStripMenuItem"
        Me.NextViewToolStripMenuItem.Text = "Next View"
        Me.menuView.DropDownItems.Add(Me.PreviousViewToolStripMenuItem)
        Me.PreviousViewToolStripMenuItem.Name = "PreviousViewToolStripMenuItem"
        Me.PreviousViewToolStripMenuItem.Text = "Previous View"
        Me.menuView.DropDownItems.Add(Me.CopyImageToolStripMenuItem)
        Me.CopyImageToolStripMenuItem.Name = "CopyImageToolStripMenuItem"
        Me.CopyImageToolStripMenuItem.Text = "Copy Image"
        Me.menuView.DropDownItems.Add(Me.CopyToClipboardAllToolStripMenuItem)
        Me.CopyToClipboardAllToolStripMenuItem.Name = "CopyToClipboardAllToolStripMenuItem"
        Me.CopyToClipboardAllToolStripMenuItem.Text = "Copy To Clipboard All"
        Me.menuView.DropDownItems.Add(Me.QuickStoreToolStripMenuItem)
        Me.QuickStoreToolStripMenuItem.Name = "QuickStoreToolStripMenuItem"
        Me.QuickStoreToolStripMenuItem.Text = "Quick Store"
        Me.menuView.DropDownItems.Add(Me.ToolStripMenuItem31)
        Me.menuView.DropDownItems.Add(Me.SetEditGridCentreToolStripMenuItem)
        Me.SetEditGridCentreToolStripMenuItem.Name = "SetEditGridCentreToolStripMenuItem"
        Me.SetEditGridCentreToolStripMenuItem.Text = "Set Edit Grid Centre"
        Me.menuView.DropDownItems.Add(Me.ShowAllElevationsToolStripMenuItem)
        Me.ShowAllElevationsToolStripMenuItem.Name = "ShowAllElevationsToolStripMenuItem"
        Me.ShowAllElevationsToolStripMenuItem.Text = "Show All Elevations"
        Me.menuView.DropDownItems.Add(Me.ShowAllLayersToolStripMenuItem)
        Me.ShowAllLayersToolStripMenuItem.Name = "ShowAllLayersToolStripMenuItem"
        Me.ShowAllLayersToolStripMenuItem.Text = "Show All Layers"
        Me.menuView.DropDownItems.Add(Me.ToolStripMenuItem7)
        Me.menuView.DropDownItems.Add(Me.menuNoFlow)
        Me.menuNoFlow.Name = "menuNoFlow"
        Me.menuNoFlow.Text = "No Flow"
        Me.menuView.DropDownItems.Add(Me.menuExclude)
        Me.menuExclude.Name = "menuExclude"
        Me.menuExclude.Text = "Exclude"
        Me.MainMenu.Items.Add(Me.menuRun)
        Me.menuRun.Name = "menuRun"
        Me.menuRun.Text = "Run"
        Me.menuRun.DropDownItems.Add(Me.menuFlowSim)
        Me.menuFlowSim.Name = "menuFlowSim"
        Me.menuFlowSim.Text = "Flow Sim"
        Me.menuRun.DropDownItems.Add(Me.menuHeat)
        Me.menuHeat.Name = "menuHeat"
        Me.menuHeat.Text = "Heat"
        Me.menuRun.DropDownItems.Add(Me.menuContaminant)
        Me.menuContaminant.Name = "menuContaminant"
        Me.menuContaminant.Text = "Contaminant"
        Me.menuRun.DropDownItems.Add(Me.MenuRecircSim)
        Me.MenuRecircSim.Name = "MenuRecircSim"
        Me.MenuRecircSim.Text = "Recirc Sim"
        Me.menuRun.DropDownItems.Add(Me.MenuFinancialSim)
        Me.MenuFinancialSim.Name = "MenuFinancialSim"
        Me.MenuFinancialSim.Text = "Financial Sim"
        Me.menuRun.DropDownItems.Add(Me.SepRun1)
        Me.menuRun.DropDownItems.Add(Me.SummaryToolStripMenuItem)
        Me.SummaryToolStripMenuItem.Name = "SummaryToolStripMenuItem"
        Me.SummaryToolStripMenuItem.Text = "Summary"
        Me.MainMenu.Items.Add(Me.SensorsMenu)
        Me.SensorsMenu.Name = "SensorsMenu"
        Me.SensorsMenu.Text = "Sensors"
        Me.SensorsMenu.DropDownItems.Add(Me.SensorsToolStripMenuItem1)
        Me.SensorsToolStripMenuItem1.Name = "SensorsToolStripMenuItem1"
        Me.SensorsToolStripMenuItem1.Text = "Sensors"
        Me.SensorsMenu.DropDownItems.Add(Me.SettingsToolStripMenuItem)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Text = "Settings"
        Me.SensorsMenu.DropDownItems.Add(Me.ToolStripMenuItem48)
        Me.SensorsMenu.DropDownItems.Add(Me.MonitorToolStripMenuItem)
        Me.MonitorToolStripMenuItem.Name = "MonitorToolStripMenuItem"
        Me.MonitorToolStripMenuItem.Text = "Monitor"
        Me.SensorsMenu.DropDownItems.Add(Me.GenerateTestDataToolStripMenuItem1)
        Me.GenerateTestDataToolStripMenuItem1.Name = "GenerateTestDataToolStripMenuItem1"
        Me.GenerateTestDataToolStripMenuItem1.Text = "Generate Test Data"
        Me.SensorsMenu.DropDownItems.Add(Me.ConnectToolStripMenuItem)
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Text = "Connect"
        Me.SensorsMenu.DropDownItems.Add(Me.DisplayToolStripMenuItem)
        Me.DisplayToolStripMenuItem.Name = "DisplayToolStripMenuItem"
        Me.DisplayToolStripMenuItem.Text = "Display"
        Me.SensorsMenu.DropDownItems.Add(Me.ExportStationsToolStripMenuItem)
        Me.ExportStationsToolStripMenuItem.Name = "ExportStationsToolStripMenuItem"
        Me.ExportStationsToolStripMenuItem.Text = "Export Stations"
        Me.SensorsMenu.DropDownItems.Add(Me.AboutVentLogToolStripMenuItem)
        Me.AboutVentLogToolStripMenuItem.Name = "AboutVentLogToolStripMenuItem"
        Me.AboutVentLogToolStripMenuItem.Text = "About Vent Log"
        Me.MainMenu.Items.Add(Me.menuTools)
        Me.menuTools.Name = "menuTools"
        Me.menuTools.Text = "Tools"
        Me.menuTools.DropDownItems.Add(Me.FansToolStripMenuItem1)
        Me.FansToolStripMenuItem1.Name = "FansToolStripMenuItem1"
        Me.FansToolStripMenuItem1.Text = "Fans"
        Me.menuTools.DropDownItems.Add(Me.LevelsToolStripMenuItem)
        Me.LevelsToolStripMenuItem.Name = "LevelsToolStripMenuItem"
        Me.LevelsToolStripMenuItem.Text = "Levels"
        Me.menuTools.DropDownItems.Add(Me.SpreadsheetToolStripMenuItem)
        Me.SpreadsheetToolStripMenuItem.Name = "SpreadsheetToolStripMenuItem"
        Me.SpreadsheetToolStripMenuItem.Text = "Spreadsheet"
        Me.menuTools.DropDownItems.Add(Me.SepTool1)
        Me.menuTools.DropDownItems.Add(Me.SimplifyBindToolStripMenuItem)
        Me.SimplifyBindToolStripMenuItem.Name = "SimplifyBindToolStripMenuItem"
        Me.SimplifyBindToolStripMenuItem.Text = "Simplify Bind"
        Me.menuTools.DropDownItems.Add(Me.UtilitiesToolStripMenuItem)
        Me.UtilitiesToolStripMenuItem.Name = "UtilitiesToolStripMenuItem"
        Me.UtilitiesToolStripMenuItem.Text = "Utilities"
        Me.menuTools.DropDownItems.Add(Me.AddDuctToAirwayToolStripMenuItem)
        Me.AddDuctToAirwayToolStripMenuItem.Name = "AddDuctToAirwayToolStripMenuItem"
        Me.AddDuctToAirwayToolStripMenuItem.Text = "Add Duct To Airway"
        Me.menuTools.DropDownItems.Add(Me.ToolStripMenuItem10)
        Me.menuTools.DropDownItems.Add(Me.RotateCoordinatesToolStripMenuItem)
        Me.RotateCoordinatesToolStripMenuItem.Name = "RotateCoordinatesToolStripMenuItem"
        Me.RotateCoordinatesToolStripMenuItem.Text = "Rotate Coordinates"
        Me.menuTools.DropDownItems.Add(Me.SwapAxisToolStripMenuItem)
        Me.SwapAxisToolStripMenuItem.Name = "SwapAxisToolStripMenuItem"
        Me.SwapAxisToolStripMenuItem.Text = "Swap Axis"
        Me.menuTools.DropDownItems.Add(Me.MirrorXAxisToolStripMenuItem)
        Me.MirrorXAxisToolStripMenuItem.Name = "MirrorXAxisToolStripMenuItem"
        Me.MirrorXAxisToolStripMenuItem.Text = "Mirror X Axis"
        Me.menuTools.DropDownItems.Add(Me.MirrorYAxisToolStripMenuItem)
        Me.MirrorYAxisToolStripMenuItem.Name = "MirrorYAxisToolStripMenuItem"
        Me.MirrorYAxisToolStripMenuItem.Text = "Mirror Y Axis"
        Me.menuTools.DropDownItems.Add(Me.ToolStripMenuItem54)
        Me.menuTools.DropDownItems.Add(Me.ReverseXAxisCoordinatesToolStripMenuItem)
        Me.ReverseXAxisCoordinatesToolStripMenuItem.Name = "ReverseXAxisCoordinatesToolStripMenuItem"
        Me.ReverseXAxisCoordinatesToolStripMenuItem.Text = "Reverse X Axis Coordinates"
        Me.menuTools.DropDownItems.Add(Me.ReverseYAxisCoodinatesToolStripMenuItem)
        Me.ReverseYAxisCoodinatesToolStripMenuItem.Name = "ReverseYAxisCoodinatesToolStripMenuItem"
        Me.ReverseYAxisCoodinatesToolStripMenuItem.Text = "Reverse Y Axis Coodinates"
        Me.menuTools.DropDownItems.Add(Me.ToolStripMenuItem33)
        Me.menuTools.DropDownItems.Add(Me.ScaleCoordinatesToolStripMenuItem)
        Me.ScaleCoordinatesToolStripMenuItem.Name = "ScaleCoordinatesToolStripMenuItem"
        Me.ScaleCoordinatesToolStripMenuItem.Text = "Scale Coordinates"
        Me.menuTools.DropDownItems.Add(Me.ScaleReferencesToolStripMenuItem)
        Me.ScaleReferencesToolStripMenuItem.Name = "ScaleReferencesToolStripMenuItem"
        Me.ScaleReferencesToolStripMenuItem.Text = "Scale References"
        Me.menuTools.DropDownItems.Add(Me.ScaleAirwaysToolStripMenuItem)
        Me.ScaleAirwaysToolStripMenuItem.Name = "ScaleAirwaysToolStripMenuItem"
        Me.ScaleAirwaysToolStripMenuItem.Text = "Scale Airways"
        Me.menuTools.DropDownItems.Add(Me.AirwaysToolStripMenuItem)
        Me.AirwaysToolStripMenuItem.Name = "AirwaysToolStripMenuItem"
        Me.AirwaysToolStripMenuItem.Text = "Airways"
        Me.menuTools.DropDownItems.Add(Me.LengthToolStripMenuItem)
        Me.LengthToolStripMenuItem.Name = "LengthToolStripMenuItem"
        Me.LengthToolStripMenuItem.Text = "Length"
        Me.menuTools.DropDownItems.Add(Me.FixAllToolStripMenuItem)
        Me.FixAllToolStripMenuItem.Name = "FixAllToolStripMenuItem"
        Me.FixAllToolStripMenuItem.Text = "Fix All"
        Me.menuTools.DropDownItems.Add(Me.UnfixAllToolStripMenuItem)
        Me.UnfixAllToolStripMenuItem.Name = "UnfixAllToolStripMenuItem"
        Me.UnfixAllToolStripMenuItem.Text = "Unfix All"
        Me.menuTools.DropDownItems.Add(Me.AutoNameToolStripMenuItem)
        Me.AutoNameToolStripMenuItem.Name = "AutoNameToolStripMenuItem"
        Me.AutoNameToolStripMenuItem.Text = "Auto Name"
        Me.menuTools.DropDownItems.Add(Me.NodesToolStripMenuItem)
        Me.NodesToolStripMenuItem.Name = "NodesToolStripMenuItem"
        Me.NodesToolStripMenuItem.Text = "Nodes"
        Me.menuTools.DropDownItems.Add(Me.AirwaysToolStripMenuItem1)
        Me.AirwaysToolStripMenuItem1.Name = "AirwaysToolStripMenuItem1"
        Me.AirwaysToolStripMenuItem1.Text = "Airways"
        Me.menuTools.DropDownItems.Add(Me.ResequenceUniqueNumbersToolStripMenuItem)
        Me.ResequenceUniqueNumbersToolStripMenuItem.Name = "ResequenceUniqueNumbersToolStripMenuItem"
        Me.ResequenceUniqueNumbersToolStripMenuItem.Text = "Resequence Unique Numbers"
        Me.menuTools.DropDownItems.Add(Me.RemoveAirwayNameNumbersToolStripMenuItem)
        Me.RemoveAirwayNameNumbersToolStripMenuItem.Name = "RemoveAirwayNameNumbersToolStripMenuItem"
        Me.RemoveAirwayNameNumbersToolStripMenuItem.Text = "Remove Airway Name Numbers"
        Me.menuTools.DropDownItems.Add(Me.TroubleshootingToolStripMenuItem)
        Me.TroubleshootingToolStripMenuItem.Name = "TroubleshootingToolStripMenuItem"
        Me.TroubleshootingToolStripMenuItem.Text = "Troubleshooting"
        Me.menuTools.DropDownItems.Add(Me.FansToolStripMenuItem2)
        Me.FansToolStripMenuItem2.Name = "FansToolStripMenuItem2"
        Me.FansToolStripMenuItem2.Text = "Fans"
        Me.menuTools.DropDownItems.Add(Me.RemoveUnneccessaryStoppingsToolStripMenuItem)
        Me.RemoveUnneccessaryStoppingsToolStripMenuItem.Name = "RemoveUnneccessaryStoppingsToolStripMenuItem"
        Me.RemoveUnneccessaryStoppingsToolStripMenuItem.Text = "Remove Unneccessary Stoppings"
        Me.menuTools.DropDownItems.Add(Me.CheckToolStripMenuItem)
        Me.CheckToolStripMenuItem.Name = "CheckToolStripMenuItem"
        Me.CheckToolStripMenuItem.Text = "Check"
        Me.menuTools.DropDownItems.Add(Me.RemoveToolStripMenuItem)
        Me.RemoveToolStripMenuItem.Name = "RemoveToolStripMenuItem"
        Me.RemoveToolStripMenuItem.Text = "Remove"
        Me.menuTools.DropDownItems.Add(Me.SepTool3)
        Me.menuTools.DropDownItems.Add(Me.ResetNetworkToolStripMenuItem)
        Me.ResetNetworkToolStripMenuItem.Name = "ResetNetworkToolStripMenuItem"
        Me.ResetNetworkToolStripMenuItem.Text = "Reset Network"
        Me.menuTools.DropDownItems.Add(Me.VMSToolStripMenuItem)
        Me.VMSToolStripMenuItem.Name = "VMSToolStripMenuItem"
        Me.VMSToolStripMenuItem.Text = "VMS"
        Me.menuTools.DropDownItems.Add(Me.SettingsToolStripMenuItem1)
        Me.SettingsToolStripMenuItem1.Name = "SettingsToolStripMenuItem1"
        Me.SettingsToolStripMenuItem1.Text = "Settings"
        Me.menuTools.DropDownItems.Add(Me.PresetValuesToolStripMenuItem)
        Me.PresetValuesToolStripMenuItem.Name = "PresetValuesToolStripMenuItem"
        Me.PresetValuesToolStripMenuItem.Text = "Preset Values"
        Me.menuTools.DropDownItems.Add(Me.UnitsToolStripMenuItem)
        Me.UnitsToolStripMenuItem.Name = "UnitsToolStripMenuItem"
        Me.UnitsToolStripMenuItem.Text = "Units"
        Me.menuTools.DropDownItems.Add(Me.ToolStripMenuItem58)
        Me.menuTools.DropDownItems.Add(Me.mainMenuSetNaturalVent)
        Me.mainMenuSetNaturalVent.Name = "mainMenuSetNaturalVent"
        Me.mainMenuSetNaturalVent.Text = "Set Natural Vent"
        Me.menuTools.DropDownItems.Add(Me.mainMenuSetCompFlow)
        Me.mainMenuSetCompFlow.Name = "mainMenuSetCompFlow"
        Me.mainMenuSetCompFlow.Text = "Set Comp Flow"
        Me.menuTools.DropDownItems.Add(Me.ToolStripMenuItem59)
        Me.menuTools.DropDownItems.Add(Me.BackgroundToolStripMenuItem)
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.Text = "Background"
        Me.MainMenu.Items.Add(Me.menuWindow)
        Me.menuWindow.Name = "menuWindow"
        Me.menuWindow.Text = "Window"
        Me.menuWindow.DropDownItems.Add(Me.FitAllToolStripMenuItem)
        Me.FitAllToolStripMenuItem.Name = "FitAllToolStripMenuItem"
        Me.FitAllToolStripMenuItem.Text = "Fit All"
        Me.menuWindow.DropDownItems.Add(Me.ZoomOutToolStripMenuItem)
        Me.ZoomOutToolStripMenuItem.Name = "ZoomOutToolStripMenuItem"
        Me.ZoomOutToolStripMenuItem.Text = "Zoom Out"
        Me.menuWindow.DropDownItems.Add(Me.ToolStripMenuItem29)
        Me.menuWindow.DropDownItems.Add(Me.NewWindowToolStripMenuItem)
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Text = "New Window"
        Me.ToolAddOptionMenu.Items.Add(Me.ToolGradient)
        Me.ToolGradient.Name = "ToolGradient"
        Me.ToolGradient.Text = "Gradient"
        Me.ToolAddOptionMenu.Items.Add(Me.ToolFreeXYZ)
        Me.ToolFreeXYZ.Name = "ToolFreeXYZ"
        Me.ToolFreeXYZ.Text = "Free XYZ"
        Me.ToolAddOptionMenu.Items.Add(Me.ToolStripSeparator10)
        Me.ToolAddOptionMenu.Items.Add(Me.BuildVentDuctToolStripMenuItem)
        Me.BuildVentDuctToolStripMenuItem.Name = "BuildVentDuctToolStripMenuItem"
        Me.BuildVentDuctToolStripMenuItem.Text = "Build Vent Duct"
        Me.ToolAddOptionMenu.Items.Add(Me.toolDrawRamp)
        Me.toolDrawRamp.Name = "toolDrawRamp"
        Me.toolDrawRamp.Text = "Draw Ramp"
        Me.ToolAddOptionMenu.Items.Add(Me.sepRollback)
        Me.ToolAddOptionMenu.Items.Add(Me.ToolConvert)
        Me.ToolConvert.Name = "ToolConvert"
        Me.ToolConvert.Text = "Convert"
        Me.ToolAddOptionMenu.Items.Add(Me.ToolConvertAny)
        Me.ToolConvertAny.Name = "ToolConvertAny"
        Me.ToolConvertAny.Text = "Convert Any"
        Me.ToolDeleteOptionsMenu.Items.Add(Me.ToolDeleteAirway)
        Me.ToolDeleteAirway.Name = "ToolDeleteAirway"
        Me.ToolDeleteAirway.Text = "Delete Airway"
        Me.ToolDeleteOptionsMenu.Items.Add(Me.ToolDeleteAirOutside)
        Me.ToolDeleteAirOutside.Name = "ToolDeleteAirOutside"
        Me.ToolDeleteAirOutside.Text = "Delete Air Outside"
        Me.ToolDeleteOptionsMenu.Items.Add(Me.ToolDeleteReferences)
        Me.ToolDeleteReferences.Name = "ToolDeleteReferences"
        Me.ToolDeleteReferences.Text = "Delete References"
        Me.ToolDeleteOptionsMenu.Items.Add(Me.ToolDeleteRefOutside)
        Me.ToolDeleteRefOutside.Name = "ToolDeleteRefOutside"
        Me.ToolDeleteRefOutside.Text = "Delete Ref Outside"
        Me.StatusStrip.Items.Add(Me.statusElevation)
        Me.statusElevation.Name = "statusElevation"
        Me.statusElevation.Text = ""
        Me.StatusStrip.Items.Add(Me.statusLevel)
        Me.statusLevel.Name = "statusLevel"
        Me.statusLevel.Text = ""
        Me.StatusStrip.Items.Add(Me.PL1)
        Me.PL1.Name = "PL1"
        Me.PL1.Text = ""
        Me.StatusStrip.Items.Add(Me.PL2)
        Me.PL2.Name = "PL2"
        Me.PL2.Text = ""
        Me.StatusStrip.Items.Add(Me.PL0)
        Me.PL0.Name = "PL0"
        Me.PL0.Text = ""
        Me.StatusStrip.Items.Add(Me.PL3)
        Me.PL3.Name = "PL3"
        Me.PL3.Text = ""
        Me.StatusStrip.Items.Add(Me.PL4)
        Me.PL4.Name = "PL4"
        Me.PL4.Text = ""
        Me.StatusStrip.Items.Add(Me.statusBarLabel)
        Me.statusBarLabel.Name = "statusBarLabel"
        Me.statusBarLabel.Text = ""
        Me.StatusStrip.Items.Add(Me.LblStatOther)
        Me.LblStatOther.Name = "LblStatOther"
        Me.LblStatOther.Text = ""
        Me.StatusStrip.Items.Add(Me.LblStatusSimType)
        Me.LblStatusSimType.Name = "LblStatusSimType"
        Me.LblStatusSimType.Text = ""
        Me.ToolContamOptionMenu.Items.Add(Me.mnuContamSpread)
        Me.mnuContamSpread.Name = "mnuContamSpread"
        Me.mnuContamSpread.Text = "Contam Spread"
        Me.ToolContamOptionMenu.Items.Add(Me.mnuContamReverse)
        Me.mnuContamReverse.Name = "mnuContamReverse"
        Me.mnuContamReverse.Text = "Contam Reverse"
        Me.ToolContamOptionMenu.Items.Add(Me.mnuContamSource)
        Me.mnuContamSource.Name = "mnuContamSource"
        Me.mnuContamSource.Text = "Contam Source"
        Me.ToolContamOptionMenu.Items.Add(Me.mnuContamDPM)
        Me.mnuContamDPM.Name = "mnuContamDPM"
        Me.mnuContamDPM.Text = "Contam DPM"
        Me.ToolContamOptionMenu.Items.Add(Me.mnuContamGas)
        Me.mnuContamGas.Name = "mnuContamGas"
        Me.mnuContamGas.Text = "Contam Gas"
        Me.ToolContamOptionMenu.Items.Add(Me.ToolStripMenuItem37)
        Me.ToolContamOptionMenu.Items.Add(Me.ClearContaminantsToolStripMenuItem1)
        Me.ClearContaminantsToolStripMenuItem1.Name = "ClearContaminantsToolStripMenuItem1"
        Me.ClearContaminantsToolStripMenuItem1.Text = "Clear Contaminants"
        Me.ToolPlayOptionsMenu.Items.Add(Me.X1ToolStripMenuItem)
        Me.X1ToolStripMenuItem.Name = "X1ToolStripMenuItem"
        Me.X1ToolStripMenuItem.Text = "X1"
        Me.ToolPlayOptionsMenu.Items.Add(Me.X5ToolStripMenuItem)
        Me.X5ToolStripMenuItem.Name = "X5ToolStripMenuItem"
        Me.X5ToolStripMenuItem.Text = "X5"
        Me.ToolPlayOptionsMenu.Items.Add(Me.X10ToolStripMenuItem)
        Me.X10ToolStripMenuItem.Name = "X10ToolStripMenuItem"
        Me.X10ToolStripMenuItem.Text = "X10"
        Me.ToolPlayOptionsMenu.Items.Add(Me.STOPToolStripMenuItem)
        Me.STOPToolStripMenuItem.Name = "STOPToolStripMenuItem"
        Me.STOPToolStripMenuItem.Text = "STOP"
        Me.ToolMoveOptions.Items.Add(Me.ToolMoveAirways)
        Me.ToolMoveAirways.Name = "ToolMoveAirways"
        Me.ToolMoveAirways.Text = "Move Airways"
        Me.ToolMoveOptions.Items.Add(Me.ToolStripMenuItem9)
        Me.ToolMoveOptions.Items.Add(Me.ToolMoveReferences)
        Me.ToolMoveReferences.Name = "ToolMoveReferences"
        Me.ToolMoveReferences.Text = "Move References"
        Me.ToolMoveOptions.Items.Add(Me.ToolMoveReferenceRotateZ)
        Me.ToolMoveReferenceRotateZ.Name = "ToolMoveReferenceRotateZ"
        Me.ToolMoveReferenceRotateZ.Text = "Move Reference Rotate Z"
        Me.ContextMenuLock.Items.Add(Me.menuLockTarget)
        Me.menuLockTarget.Name = "menuLockTarget"
        Me.menuLockTarget.Text = "Lock Target"
        Me.ContextMenuLock.Items.Add(Me.menuSelectTransparency)
        Me.menuSelectTransparency.Name = "menuSelectTransparency"
        Me.menuSelectTransparency.Text = "Select Transparency"
        Me.ContextMenuLock.Items.Add(Me.menuReferences)
        Me.menuReferences.Name = "menuReferences"
        Me.menuReferences.Text = "References"
        Me.ContextMenuLock.Items.Add(Me.ToolStripMenuItem5)
        Me.ContextMenuLock.Items.Add(Me.menuVertical)
        Me.menuVertical.Name = "menuVertical"
        Me.menuVertical.Text = "Vertical"
        Me.ContextMenuLock.Items.Add(Me.menuIntercept)
        Me.menuIntercept.Name = "menuIntercept"
        Me.menuIntercept.Text = "Intercept"
        Me.mnuDynaOptions.Items.Add(Me.DynamicsToolStripMenuItem)
        Me.DynamicsToolStripMenuItem.Name = "DynamicsToolStripMenuItem"
        Me.DynamicsToolStripMenuItem.Text = "Dynamics"
        Me.mnuDynaOptions.Items.Add(Me.CopyHiResToolStripMenuItem)
        Me.CopyHiResToolStripMenuItem.Name = "CopyHiResToolStripMenuItem"
        Me.CopyHiResToolStripMenuItem.Text = "Copy Hi Res"
        Me.mnuDynaOptions.Items.Add(Me.mnuDynaSmokeRun)
        Me.mnuDynaSmokeRun.Name = "mnuDynaSmokeRun"
        Me.mnuDynaSmokeRun.Text = "Dyna Smoke Run"
        Me.mnuDynaOptions.Items.Add(Me.mnuDynaGasRun)
        Me.mnuDynaGasRun.Name = "mnuDynaGasRun"
        Me.mnuDynaGasRun.Text = "Dyna Gas Run"
        Me.mnuDynaOptions.Items.Add(Me.mnuDynaHeatRun)
        Me.mnuDynaHeatRun.Name = "mnuDynaHeatRun"
        Me.mnuDynaHeatRun.Text = "Dyna Heat Run"
        Me.StatusStrip.Items.Add(Me.SimStatus2)
        Me.SimStatus2.Name = "SimStatus2"
        Me.SimStatus2.Text = ""
        Me.mnuDynaOptions.Items.Add(Me.ArrangeTiledToolStripMenuItem)
        Me.ArrangeTiledToolStripMenuItem.Name = "ArrangeTiledToolStripMenuItem"
        Me.ArrangeTiledToolStripMenuItem.Text = "Arrange Tiled"
        Me.mnuDynaOptions.Items.Add(Me.ArrangeHorizontalToolStripMenuItem)
        Me.ArrangeHorizontalToolStripMenuItem.Name = "ArrangeHorizontalToolStripMenuItem"
        Me.ArrangeHorizontalToolStripMenuItem.Text = "Arrange Horizontal"
        Me.mnuDynaOptions.Items.Add(Me.ArrangeVerticalToolStripMenuItem)
        Me.ArrangeVerticalToolStripMenuItem.Name = "ArrangeVerticalToolStripMenuItem"
        Me.ArrangeVerticalToolStripMenuItem.Text = "Arrange Vertical"
        Me.mnuDynaOptions.Items.Add(Me.ToolStripMenuItem24)
        Me.mnuDynaOptions.Items.Add(Me.AutoArrangeToolStripMenuItem)
        Me.AutoArrangeToolStripMenuItem.Name = "AutoArrangeToolStripMenuItem"
        Me.AutoArrangeToolStripMenuItem.Text = "Auto Arrange"
        Me.mnuDynaOptions.Items.Add(Me.mnuDynaReset)
        Me.mnuDynaReset.Name = "mnuDynaReset"
        Me.mnuDynaReset.Text = "Dyna Reset"
        Me.mnuDynaOptions.Items.Add(Me.ToolStripMenuItem26)
        Me.StatusStrip.Items.Add(Me.statusAirwayCount)
        Me.statusAirwayCount.Name = "statusAirwayCount"
        Me.statusAirwayCount.Text = ""
        Me.mnuDynaOptions.Items.Add(Me.ToolStripMenuItem28)
        Me.mnuFireOptions.Items.Add(Me.mnuVentFireRun)
        Me.mnuVentFireRun.Name = "mnuVentFireRun"
        Me.mnuVentFireRun.Text = "Vent Fire Run"
        Me.mnuFireOptions.Items.Add(Me.mnuVentFireMultiSimRun)
        Me.mnuVentFireMultiSimRun.Name = "mnuVentFireMultiSimRun"
        Me.mnuVentFireMultiSimRun.Text = "Vent Fire Multi Sim Run"
        Me.mnuFireOptions.Items.Add(Me.ToolStripSeparator7)
        Me.mnuFireOptions.Items.Add(Me.mnuVentFireOptions)
        Me.mnuVentFireOptions.Name = "mnuVentFireOptions"
        Me.mnuVentFireOptions.Text = "Vent Fire Options"
        Me.mnuFireOptions.Items.Add(Me.mnuListEvents)
        Me.mnuListEvents.Name = "mnuListEvents"
        Me.mnuListEvents.Text = "List Events"
        Me.mnuFireOptions.Items.Add(Me.mnuResetEvents3)
        Me.mnuResetEvents3.Name = "mnuResetEvents3"
        Me.mnuResetEvents3.Text = "Reset Events3"
        Me.mnuFireOptions.Items.Add(Me.mnuDynaDPM)
        Me.mnuDynaDPM.Name = "mnuDynaDPM"
        Me.mnuDynaDPM.Text = "Dyna DPM"
        Me.mnuFireOptions.Items.Add(Me.ToolStripMenuItem17)
        Me.mnuFireOptions.Items.Add(Me.ToolStripMenuItem18)
        Me.mnuFireOptions.Items.Add(Me.MenuSimFire)
        Me.MenuSimFire.Name = "MenuSimFire"
        Me.MenuSimFire.Text = "Sim Fire"
        Me.mnuFinancialOptions.Items.Add(Me.mnuFinancialQuick)
        Me.mnuFinancialQuick.Name = "mnuFinancialQuick"
        Me.mnuFinancialQuick.Text = "Financial Quick"
        Me.mnuFinancialOptions.Items.Add(Me.mnuFinancialSelection)
        Me.mnuFinancialSelection.Name = "mnuFinancialSelection"
        Me.mnuFinancialSelection.Text = "Financial Selection"
        Me.mnuFinancialOptions.Items.Add(Me.mnuFinancialGlobal)
        Me.mnuFinancialGlobal.Name = "mnuFinancialGlobal"
        Me.mnuFinancialGlobal.Text = "Financial Global"
        Me.mnuFinancialOptions.Items.Add(Me.FireDemoToolStripMenuItem)
        Me.FireDemoToolStripMenuItem.Name = "FireDemoToolStripMenuItem"
        Me.FireDemoToolStripMenuItem.Text = "Fire Demo"
        Me.mnuFinancialOptions.Items.Add(Me.menuMultiDynaAir)
        Me.menuMultiDynaAir.Name = "menuMultiDynaAir"
        Me.menuMultiDynaAir.Text = "Multi Dyna Air"
        Me.mnuFinancialOptions.Items.Add(Me.menuMultiDynaContam)
        Me.menuMultiDynaContam.Name = "menuMultiDynaContam"
        Me.menuMultiDynaContam.Text = "Multi Dyna Contam"
        Me.mnuFinancialOptions.Items.Add(Me.menuMultiDynaDPM)
        Me.menuMultiDynaDPM.Name = "menuMultiDynaDPM"
        Me.menuMultiDynaDPM.Text = "Multi Dyna DPM"
        Me.mnuFinancialOptions.Items.Add(Me.menuMultiDynaGas)
        Me.menuMultiDynaGas.Name = "menuMultiDynaGas"
        Me.menuMultiDynaGas.Text = "Multi Dyna Gas"
        Me.mnuFinancialOptions.Items.Add(Me.menuMultiDynaHeat)
        Me.menuMultiDynaHeat.Name = "menuMultiDynaHeat"
        Me.menuMultiDynaHeat.Text = "Multi Dyna Heat"
        Me.mnuFinancialOptions.Items.Add(Me.ToolbarsToolStripMenuItem)
        Me.ToolbarsToolStripMenuItem.Name = "ToolbarsToolStripMenuItem"
        Me.ToolbarsToolStripMenuItem.Text = "Toolbars"
        Me.mnuFinancialOptions.Items.Add(Me.menuItemLaunchVentlog)
        Me.menuItemLaunchVentlog.Name = "menuItemLaunchVentlog"
        Me.menuItemLaunchVentlog.Text = "Item Launch Ventlog"
        Me.mnuFinancialOptions.Items.Add(Me.toolStripSepVentlog)
        Me.mnuFinancialOptions.Items.Add(Me.mnuVentFireExplosion)
        Me.mnuVentFireExplosion.Name = "mnuVentFireExplosion"
        Me.mnuVentFireExplosion.Text = "Vent Fire Explosion"
        Me.mnuFinancialOptions.Items.Add(Me.SmoothEventDataToolStripMenuItem)
        Me.SmoothEventDataToolStripMenuItem.Name = "SmoothEventDataToolStripMenuItem"
        Me.SmoothEventDataToolStripMenuItem.Text = "Smooth Event Data"
        Me.mnuFinancialOptions.Items.Add(Me.ToolStripMenuItem11)
        Me.mnuFinancialOptions.Items.Add(Me.ToolStripMenuItem4)
        Me.mnuFinancialOptions.Items.Add(Me.mnuContamRadon)
        Me.mnuContamRadon.Name = "mnuContamRadon"
        Me.mnuContamRadon.Text = "Contam Radon"
        Me.mnuFinancialOptions.Items.Add(Me.mnuDynaRadonRun)
        Me.mnuDynaRadonRun.Name = "mnuDynaRadonRun"
        Me.mnuDynaRadonRun.Text = "Dyna Radon Run"
        Me.mnuFinancialOptions.Items.Add(Me.menuMultiDynaRadon)
        Me.menuMultiDynaRadon.Name = "menuMultiDynaRadon"
        Me.menuMultiDynaRadon.Text = "Multi Dyna Radon"
        Me.mnuFinancialOptions.Items.Add(Me.menuVector)
        Me.menuVector.Name = "menuVector"
        Me.menuVector.Text = "Vector"
        Me.mnuFinancialOptions.Items.Add(Me.toolBuildRollBack)
        Me.toolBuildRollBack.Name = "toolBuildRollBack"
        Me.toolBuildRollBack.Text = "Build Roll Back"
        Me.mnuFinancialOptions.Items.Add(Me.mnuContamDust)
        Me.mnuContamDust.Name = "mnuContamDust"
        Me.mnuContamDust.Text = "Contam Dust"
        Me.SimStrip.Items.Add(Me.ToolSimDyna)
        Me.ToolSimDyna.Name = "ToolSimDyna"
        Me.ToolSimDyna.Text = "Sim Dyna"
        Me.SimStrip.Items.Add(Me.ToolSimFire)
        Me.ToolSimFire.Name = "ToolSimFire"
        Me.ToolSimFire.Text = "Sim Fire"
        Me.SimStrip.Items.Add(Me.toolStripLocked)
        Me.toolStripLocked.Name = "toolStripLocked"
        Me.toolStripLocked.Text = "Strip Locked"
        Me.SimStrip.Items.Add(Me.buttonPlay)
        Me.buttonPlay.Name = "buttonPlay"
        Me.buttonPlay.Text = "button Play"
        Me.SimStrip.Items.Add(Me.ToolAdd2)
        Me.ToolAdd2.Name = "ToolAdd2"
        Me.ToolAdd2.Text = "Add2"
        Me.SimStrip.Items.Add(Me.ToolDelete)
        Me.ToolDelete.Name = "ToolDelete"
        Me.ToolDelete.Text = "Delete"
        Me.SimStrip.Items.Add(Me.ToolMove)
        Me.ToolMove.Name = "ToolMove"
        Me.ToolMove.Text = "Move"
        Me.SimStrip.Items.Add(Me.ToolSimContaminant)
        Me.ToolSimContaminant.Name = "ToolSimContaminant"
        Me.ToolSimContaminant.Text = "Sim Contaminant"
        Me.SimStrip.Items.Add(Me.ToolNew)
        Me.ToolNew.Name = "ToolNew"
        Me.ToolNew.Text = "New"
        Me.SimStrip.Items.Add(Me.ToolStripButton2)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.SimStrip.Items.Add(Me.ToolStripSave)
        Me.ToolStripSave.Name = "ToolStripSave"
        Me.ToolStripSave.Text = "Strip Save"
        Me.SimStrip.Items.Add(Me.CloneToolStripButton)
        Me.CloneToolStripButton.Name = "CloneToolStripButton"
        Me.CloneToolStripButton.Text = "Clone"
        Me.SimStrip.Items.Add(Me.ApplyToolStripButton)
        Me.ApplyToolStripButton.Name = "ApplyToolStripButton"
        Me.ApplyToolStripButton.Text = "Apply"
        Me.SimStrip.Items.Add(Me.ToolStripSeparatorBeforeUndoRedoTool)
        Me.SimStrip.Items.Add(Me.ToolStripSeparator3)
        Me.SimStrip.Items.Add(Me.ToolNewWindow)
        Me.ToolNewWindow.Name = "ToolNewWindow"
        Me.ToolNewWindow.Text = "New Window"
        Me.SimStrip.Items.Add(Me.ToolStripSeparatorAfterMeasureTool)
        Me.SimStrip.Items.Add(Me.ToolView2)
        Me.ToolView2.Name = "ToolView2"
        Me.ToolView2.Text = "View2"
        Me.SimStrip.Items.Add(Me.ToolEdit)
        Me.ToolEdit.Name = "ToolEdit"
        Me.ToolEdit.Text = "Edit"
        Me.SimStrip.Items.Add(Me.ToolCopy)
        Me.ToolCopy.Name = "ToolCopy"
        Me.ToolCopy.Text = "Copy"
        Me.SimStrip.Items.Add(Me.ToolReverse)
        Me.ToolReverse.Name = "ToolReverse"
        Me.ToolReverse.Text = "Reverse"
        Me.SimStrip.Items.Add(Me.ToolInsert)
        Me.ToolInsert.Name = "ToolInsert"
        Me.ToolInsert.Text = "Insert"
        Me.SimStrip.Items.Add(Me.ToolSmoke2)
        Me.ToolSmoke2.Name = "ToolSmoke2"
        Me.ToolSmoke2.Text = "Smoke2"
        Me.ToolSmoke2.DropDownItems.Add(Me.ToolSmoker)
        Me.ToolSmoker.Name = "ToolSmoker"
        Me.ToolSmoker.Text = "Smoker"
        Me.ToolSmoke2.DropDownItems.Add(Me.ToolSmokeFind)
        Me.ToolSmokeFind.Name = "ToolSmokeFind"
        Me.ToolSmokeFind.Text = "Smoke Find"
        Me.ToolSmoke2.DropDownItems.Add(Me.ToolFreshFind)
        Me.ToolFreshFind.Name = "ToolFreshFind"
        Me.ToolFreshFind.Text = "Fresh Find"
        Me.ToolSmoke2.DropDownItems.Add(Me.ToolStripMenuItem36)
        Me.ToolSmoke2.DropDownItems.Add(Me.ClearContaminantsToolStripMenuItem)
        Me.ClearContaminantsToolStripMenuItem.Name = "ClearContaminantsToolStripMenuItem"
        Me.ClearContaminantsToolStripMenuItem.Text = "Clear Contaminants"
        Me.SimStrip.Items.Add(Me.toolMonitor)
        Me.toolMonitor.Name = "toolMonitor"
        Me.toolMonitor.Text = "Monitor"
        Me.SimStrip.Items.Add(Me.ToolFilter)
        Me.ToolFilter.Name = "ToolFilter"
        Me.ToolFilter.Text = "Filter"
        Me.SimStrip.Items.Add(Me.toolStripSeparatorBeforeFinancialSimTool)
        Me.SimStrip.Items.Add(Me.ToolSimRecirc)
        Me.ToolSimRecirc.Name = "ToolSimRecirc"
        Me.ToolSimRecirc.Text = "Sim Recirc"
        Me.SimStrip.Items.Add(Me.TooSimFinancial)
        Me.TooSimFinancial.Name = "TooSimFinancial"
        Me.TooSimFinancial.Text = "Sim Financial"
        Me.TooSimFinancial.DropDownItems.Add(Me.SimulationAccuracyToolStripMenuItem)
        Me.SimulationAccuracyToolStripMenuItem.Name = "SimulationAccuracyToolStripMenuItem"
        Me.SimulationAccuracyToolStripMenuItem.Text = "Simulation Accuracy"
        Me.TooSimFinancial.DropDownItems.Add(Me.CustomSimulation)
        Me.CustomSimulation.Name = "CustomSimulation"
        Me.CustomSimulation.Text = "Custom Simulation"
        Me.TooSimFinancial.DropDownItems.Add(Me.ToolStripMenuItem19)
        Me.TooSimFinancial.DropDownItems.Add(Me.FastToolStripMenuItem)
        Me.FastToolStripMenuItem.Name = "FastToolStripMenuItem"
        Me.FastToolStripMenuItem.Text = "Fast"
        Me.TooSimFinancial.DropDownItems.Add(Me.BalancedToolStripMenuItem)
        Me.BalancedToolStripMenuItem.Name = "BalancedToolStripMenuItem"
        Me.BalancedToolStripMenuItem.Text = "Balanced"
        Me.TooSimFinancial.DropDownItems.Add(Me.SlowToolStripMenuItem)
        Me.SlowToolStripMenuItem.Name = "SlowToolStripMenuItem"
        Me.SlowToolStripMenuItem.Text = "Slow"
        Me.TooSimFinancial.DropDownItems.Add(Me.ToolStripMenuItem22)
        Me.TooSimFinancial.DropDownItems.Add(Me.MessengerToolStripMenuItem)
        Me.MessengerToolStripMenuItem.Name = "MessengerToolStripMenuItem"
        Me.MessengerToolStripMenuItem.Text = "Messenger"
        Me.TooSimFinancial.DropDownItems.Add(Me.ClearBackgroundToolStripMenuItem)
        Me.ClearBackgroundToolStripMenuItem.Name = "ClearBackgroundToolStripMenuItem"
        Me.ClearBackgroundToolStripMenuItem.Text = "Clear Background"
        Me.TooSimFinancial.DropDownItems.Add(Me.menuTabletModeMenuItem)
        Me.menuTabletModeMenuItem.Name = "menuTabletModeMenuItem"
        Me.menuTabletModeMenuItem.Text = "Tablet Mode"
        Me.TooSimFinancial.DropDownItems.Add(Me.LargeToolStripMenuItem)
        Me.LargeToolStripMenuItem.Name = "LargeToolStripMenuItem"
        Me.LargeToolStripMenuItem.Text = "Large"
        Me.TooSimFinancial.DropDownItems.Add(Me.ClearStationsToolStripMenuItem)
        Me.ClearStationsToolStripMenuItem.Name = "ClearStationsToolStripMenuItem"
        Me.ClearStationsToolStripMenuItem.Text = "Clear Stations"
        Me.SimStrip.Items.Add(Me.ToolFan)
        Me.ToolFan.Name = "ToolFan"
        Me.ToolFan.Text = "Fan"
        Me.TooSimFinancial.DropDownItems.Add(Me.ShowStationsToolStripMenuItem)
        Me.ShowStationsToolStripMenuItem.Name = "ShowStationsToolStripMenuItem"
        Me.ShowStationsToolStripMenuItem.Text = "Show Stations"
        Me.TooSimFinancial.DropDownItems.Add(Me.CalculatorsToolStripMenuItem)
        Me.CalculatorsToolStripMenuItem.Name = "CalculatorsToolStripMenuItem"
        Me.CalculatorsToolStripMenuItem.Text = "Calculators"
        Me.TooSimFinancial.DropDownItems.Add(Me.HeatToolStripMenuItem2)
        Me.HeatToolStripMenuItem2.Name = "HeatToolStripMenuItem2"
        Me.HeatToolStripMenuItem2.Text = "Heat"
        Me.TooSimFinancial.DropDownItems.Add(Me.MiningCostToolStripMenuItem)
        Me.MiningCostToolStripMenuItem.Name = "MiningCostToolStripMenuItem"
        Me.MiningCostToolStripMenuItem.Text = "Mining Cost"
        Me.TooSimFinancial.DropDownItems.Add(Me.FlightPathToolStripMenuItem)
        Me.FlightPathToolStripMenuItem.Name = "FlightPathToolStripMenuItem"
        Me.FlightPathToolStripMenuItem.Text = "Flight Path"
        Me.TooSimFinancial.DropDownItems.Add(Me.FlightPathActivate)
        Me.FlightPathActivate.Name = "FlightPathActivate"
        Me.FlightPathActivate.Text = "Flight Path Activate"
        Me.TooSimFinancial.DropDownItems.Add(Me.ToolStripMenuItem34)
        Me.TooSimFinancial.DropDownItems.Add(Me.ClearPathToolStripMenuItem)
        Me.ClearPathToolStripMenuItem.Name = "ClearPathToolStripMenuItem"
        Me.ClearPathToolStripMenuItem.Text = "Clear Path"
        Me.TooSimFinancial.DropDownItems.Add(Me.SavePathToolStripMenuItem)
        Me.SavePathToolStripMenuItem.Name = "SavePathToolStripMenuItem"
        Me.SavePathToolStripMenuItem.Text = "Save Path"
        Me.TooSimFinancial.DropDownItems.Add(Me.ToolStripMenuItem27)
        Me.TooSimFinancial.DropDownItems.Add(Me.PlaybackToolStripMenuItem)
        Me.PlaybackToolStripMenuItem.Name = "PlaybackToolStripMenuItem"
        Me.PlaybackToolStripMenuItem.Text = "Playback"
        Me.TooSimFinancial.DropDownItems.Add(Me.FlightLoopMenuItem)
        Me.FlightLoopMenuItem.Name = "FlightLoopMenuItem"
        Me.FlightLoopMenuItem.Text = "Flight Loop"
        Me.TooSimFinancial.DropDownItems.Add(Me.ToolStripMenuItem38)
        Me.TooSimFinancial.DropDownItems.Add(Me.FlightToolStripMenuItem)
        Me.FlightToolStripMenuItem.Name = "FlightToolStripMenuItem"
        Me.FlightToolStripMenuItem.Text = "Flight"
        Me.SimStrip.Items.Add(Me.ToolText)
        Me.ToolText.Name = "ToolText"
        Me.ToolText.Text = "Text"
        Me.SimStrip.Items.Add(Me.ToolStripMenuItem40)
        Me.TooSimFinancial.DropDownItems.Add(Me.mainMenuSectionLevel)
        Me.mainMenuSectionLevel.Name = "mainMenuSectionLevel"
        Me.mainMenuSectionLevel.Text = "Section Level"
        Me.TooSimFinancial.DropDownItems.Add(Me.mainMenuSectionFence)
        Me.mainMenuSectionFence.Name = "mainMenuSectionFence"
        Me.mainMenuSectionFence.Text = "Section Fence"
        Me.SimStrip.Items.Add(Me.ToolShowAll)
        Me.ToolShowAll.Name = "ToolShowAll"
        Me.ToolShowAll.Text = "Show All"
        Me.ToolShowAll.DropDownItems.Add(Me.toolShowAllBar)
        Me.toolShowAllBar.Name = "toolShowAllBar"
        Me.toolShowAllBar.Text = "Show All Bar"
        Me.ToolShowAll.DropDownItems.Add(Me.ToolStripMenuItem42)
        Me.ToolShowAll.DropDownItems.Add(Me.toolSectionLevel)
        Me.toolSectionLevel.Name = "toolSectionLevel"
        Me.toolSectionLevel.Text = "Section Level"
        Me.ToolShowAll.DropDownItems.Add(Me.toolSectionFence)
        Me.toolSectionFence.Name = "toolSectionFence"
        Me.toolSectionFence.Text = "Section Fence"
        Me.SimStrip.Items.Add(Me.tooJacobian)
        Me.tooJacobian.Name = "tooJacobian"
        Me.tooJacobian.Text = "too Jacobian"
        Me.SimStrip.Items.Add(Me.ToolStripMenuItem46)
        Me.ToolShowAll.DropDownItems.Add(Me.SetLockOffsetToolStripMenuItem)
        Me.SetLockOffsetToolStripMenuItem.Name = "SetLockOffsetToolStripMenuItem"
        Me.SetLockOffsetToolStripMenuItem.Text = "Set Lock Offset"
        Me.SimStrip.Items.Add(Me.ToolVideo)
        Me.ToolVideo.Name = "ToolVideo"
        Me.ToolVideo.Text = "Video"
        Me.ToolVideoOptions.Items.Add(Me.menuVidLive)
        Me.menuVidLive.Name = "menuVidLive"
        Me.menuVidLive.Text = "Vid Live"
        Me.ToolVideoOptions.Items.Add(Me.menuVidTimeLapse)
        Me.menuVidTimeLapse.Name = "menuVidTimeLapse"
        Me.menuVidTimeLapse.Text = "Vid Time Lapse"
        Me.ToolVideoOptions.Items.Add(Me.ToolStripMenuItem55)
        Me.ToolVideoOptions.Items.Add(Me.MenuOpenVidFolder)
        Me.MenuOpenVidFolder.Name = "MenuOpenVidFolder"
        Me.MenuOpenVidFolder.Text = "Open Vid Folder"
        Me.ToolVideoOptions.Items.Add(Me.MenuVidSettings)
        Me.MenuVidSettings.Name = "MenuVidSettings"
        Me.MenuVidSettings.Text = "Vid Settings"
        Me.ToolVideoOptions.Items.Add(Me.menuVidScreenCapture)
        Me.menuVidScreenCapture.Name = "menuVidScreenCapture"
        Me.menuVidScreenCapture.Text = "Vid Screen Capture"
        Me.ToolVideoOptions.Items.Add(Me.MultiFluxSettingsToolStripMenuItem)
        Me.MultiFluxSettingsToolStripMenuItem.Name = "MultiFluxSettingsToolStripMenuItem"
        Me.MultiFluxSettingsToolStripMenuItem.Text = "Multi Flux Settings"
        Me.ToolVideoOptions.Items.Add(Me.ClearSourcesToolStripMenuItem)
        Me.ClearSourcesToolStripMenuItem.Name = "ClearSourcesToolStripMenuItem"
        Me.ClearSourcesToolStripMenuItem.Text = "Clear Sources"
        Me.mnuStages.Items.Add(Me.RenameToolStripMenuItem)
        Me.RenameToolStripMenuItem.Name = "RenameToolStripMenuItem"
        Me.RenameToolStripMenuItem.Text = "Rename"
        Me.mnuStages.Items.Add(Me.ToolStripMenuItem47)
        Me.mnuStages.Items.Add(Me.CopyToSharedToolStripMenuItem)
        Me.CopyToSharedToolStripMenuItem.Name = "CopyToSharedToolStripMenuItem"
        Me.CopyToSharedToolStripMenuItem.Text = "Copy To Shared"
        Me.mnuStages.Items.Add(Me.CopyToUniqueToolStripMenuItem)
        Me.CopyToUniqueToolStripMenuItem.Name = "CopyToUniqueToolStripMenuItem"
        Me.CopyToUniqueToolStripMenuItem.Text = "Copy To Unique"
        Me.mnuStages.Items.Add(Me.ToolStripMenuItem50)
        Me.mnuStages.Items.Add(Me.DeleteToolStripMenuItem)
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Text = "Delete"
        Me.mnuStages.Items.Add(Me.MoveOrderUpToolStripMenuItem)
        Me.MoveOrderUpToolStripMenuItem.Name = "MoveOrderUpToolStripMenuItem"
        Me.MoveOrderUpToolStripMenuItem.Text = "Move Order Up"
        Me.mnuStages.Items.Add(Me.MoveOrderDownToolStripMenuItem)
        Me.MoveOrderDownToolStripMenuItem.Name = "MoveOrderDownToolStripMenuItem"
        Me.MoveOrderDownToolStripMenuItem.Text = "Move Order Down"
        Me.mnuStages.Items.Add(Me.ToolStripMenuItem52)
        Me.mnuStages.Items.Add(Me.SettingsToolStripMenuItem2)
        Me.SettingsToolStripMenuItem2.Name = "SettingsToolStripMenuItem2"
        Me.SettingsToolStripMenuItem2.Text = "Settings"
        Me.mnuStages.Items.Add(Me.AddNewToolStripMenuItem)
        Me.AddNewToolStripMenuItem.Name = "AddNewToolStripMenuItem"
        Me.AddNewToolStripMenuItem.Text = "Add New"
        Me.mnuStages.Items.Add(Me.ToolStripMenuItem51)
        Me.mnuStages.Items.Add(Me.TextureMoveToolStripMenuItem)
        Me.TextureMoveToolStripMenuItem.Name = "TextureMoveToolStripMenuItem"
        Me.TextureMoveToolStripMenuItem.Text = "Texture Move"
        Me.mnuStages.Items.Add(Me.TextureScaleRotateToolStripMenuItem)
        Me.TextureScaleRotateToolStripMenuItem.Name = "TextureScaleRotateToolStripMenuItem"
        Me.TextureScaleRotateToolStripMenuItem.Text = "Texture Scale Rotate"
        Me.mnuStages.Items.Add(Me.ToolMoveReferenceScale)
        Me.ToolMoveReferenceScale.Name = "ToolMoveReferenceScale"
        Me.ToolMoveReferenceScale.Text = "Move Reference Scale"
        Me.mnuStages.Items.Add(Me.ToolStripMenuItem53)
        Me.mnuStages.Items.Add(Me.ClearRollbackToolStripMenuItem)
        Me.ClearRollbackToolStripMenuItem.Name = "ClearRollbackToolStripMenuItem"
        Me.ClearRollbackToolStripMenuItem.Text = "Clear Rollback"
        Me.mnuStages.Items.Add(Me.CoalMineTexturedToolStripMenuItem)
        Me.CoalMineTexturedToolStripMenuItem.Name = "CoalMineTexturedToolStripMenuItem"
        Me.CoalMineTexturedToolStripMenuItem.Text = "Coal Mine Textured"
        Me.SimStrip.Items.Add(Me.ToolRunMF)
        Me.ToolRunMF.Name = "ToolRunMF"
        Me.ToolRunMF.Text = "Run MF"
        Me.ToolRunMF.DropDownItems.Add(Me.ImportMultiFluxCSVToolStripMenuItem)
        Me.ImportMultiFluxCSVToolStripMenuItem.Name = "ImportMultiFluxCSVToolStripMenuItem"
        Me.ImportMultiFluxCSVToolStripMenuItem.Text = "Import Multi Flux CSV"
        Me.ToolRunMF.DropDownItems.Add(Me.ExportMFCSVToolStripMenuItem)
        Me.ExportMFCSVToolStripMenuItem.Name = "ExportMFCSVToolStripMenuItem"
        Me.ExportMFCSVToolStripMenuItem.Text = "Export MFCSV"
        Me.ToolRunMF.DropDownItems.Add(Me.ActivateMultiFluxToolStripMenuItem)
        Me.ActivateMultiFluxToolStripMenuItem.Name = "ActivateMultiFluxToolStripMenuItem"
        Me.ActivateMultiFluxToolStripMenuItem.Text = "Activate Multi Flux"
        Me.ToolRunMF.DropDownItems.Add(Me.TestVentsimActivationToolStripMenuItem)
        Me.TestVentsimActivationToolStripMenuItem.Name = "TestVentsimActivationToolStripMenuItem"
        Me.TestVentsimActivationToolStripMenuItem.Text = "Test Ventsim Activation"
        Me.ToolRunMF.DropDownItems.Add(Me.ActivateWithMultiFluxLicenseToolStripMenuItem)
        Me.ActivateWithMultiFluxLicenseToolStripMenuItem.Name = "ActivateWithMultiFluxLicenseToolStripMenuItem"
        Me.ActivateWithMultiFluxLicenseToolStripMenuItem.Text = "Activate With Multi Flux License"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem56)
        Me.ToolRunMF.DropDownItems.Add(Me.ResetSettingsToolStripMenuItem)
        Me.ResetSettingsToolStripMenuItem.Name = "ResetSettingsToolStripMenuItem"
        Me.ResetSettingsToolStripMenuItem.Text = "Reset Settings"
        Me.ToolRunMF.DropDownItems.Add(Me.ImportResultFileToolStripMenuItem)
        Me.ImportResultFileToolStripMenuItem.Name = "ImportResultFileToolStripMenuItem"
        Me.ImportResultFileToolStripMenuItem.Text = "Import Result File"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem57)
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem60)
        Me.ToolRunMF.DropDownItems.Add(Me.ResetIconPositionResistanceToolStripMenuItem)
        Me.ResetIconPositionResistanceToolStripMenuItem.Name = "ResetIconPositionResistanceToolStripMenuItem"
        Me.ResetIconPositionResistanceToolStripMenuItem.Text = "Reset Icon Position Resistance"
        Me.ToolRunMF.DropDownItems.Add(Me.ResetIconPositionsAllToolStripMenuItem)
        Me.ResetIconPositionsAllToolStripMenuItem.Name = "ResetIconPositionsAllToolStripMenuItem"
        Me.ResetIconPositionsAllToolStripMenuItem.Text = "Reset Icon Positions All"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem61)
        Me.ToolRunMF.DropDownItems.Add(Me.MergeToolStripMenuItem)
        Me.MergeToolStripMenuItem.Name = "MergeToolStripMenuItem"
        Me.MergeToolStripMenuItem.Text = "Merge"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem62)
        Me.ToolRunMF.DropDownItems.Add(Me.MergeAllToolStripMenuItem)
        Me.MergeAllToolStripMenuItem.Name = "MergeAllToolStripMenuItem"
        Me.MergeAllToolStripMenuItem.Text = "Merge All"
        Me.ToolRunMF.DropDownItems.Add(Me.mnuCamera)
        Me.mnuCamera.Name = "mnuCamera"
        Me.mnuCamera.Text = "Camera"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem63)
        Me.ToolRunMF.DropDownItems.Add(Me.ViewCSVFilesToolStripMenuItem)
        Me.ViewCSVFilesToolStripMenuItem.Name = "ViewCSVFilesToolStripMenuItem"
        Me.ViewCSVFilesToolStripMenuItem.Text = "View CSV Files"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem65)
        Me.ToolRunMF.DropDownItems.Add(Me.ResetSettingsToolStripMenuItem1)
        Me.ResetSettingsToolStripMenuItem1.Name = "ResetSettingsToolStripMenuItem1"
        Me.ResetSettingsToolStripMenuItem1.Text = "Reset Settings"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem66)
        Me.ToolRunMF.DropDownItems.Add(Me.menuDynaQuick)
        Me.menuDynaQuick.Name = "menuDynaQuick"
        Me.menuDynaQuick.Text = "Dyna Quick"
        Me.ToolRunMF.DropDownItems.Add(Me.menuDynaBalanced)
        Me.menuDynaBalanced.Name = "menuDynaBalanced"
        Me.menuDynaBalanced.Text = "Dyna Balanced"
        Me.ToolRunMF.DropDownItems.Add(Me.menuDynaDetailed)
        Me.menuDynaDetailed.Name = "menuDynaDetailed"
        Me.menuDynaDetailed.Text = "Dyna Detailed"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem67)
        Me.ToolRunMF.DropDownItems.Add(Me.menuDynaCustom)
        Me.menuDynaCustom.Name = "menuDynaCustom"
        Me.menuDynaCustom.Text = "Dyna Custom"
        Me.ToolRunMF.DropDownItems.Add(Me.RestoreToolStripMenuItem)
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Text = "Restore"
        Me.ToolRunMF.DropDownItems.Add(Me.SettingsToolStripMenuItem3)
        Me.SettingsToolStripMenuItem3.Name = "SettingsToolStripMenuItem3"
        Me.SettingsToolStripMenuItem3.Text = "Settings"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem68)
        Me.ToolRunMF.DropDownItems.Add(Me.mnuDynaSettings)
        Me.mnuDynaSettings.Name = "mnuDynaSettings"
        Me.mnuDynaSettings.Text = "Dyna Settings"
        Me.ToolRunMF.DropDownItems.Add(Me.SettingsToolStripMenuItem5)
        Me.SettingsToolStripMenuItem5.Name = "SettingsToolStripMenuItem5"
        Me.SettingsToolStripMenuItem5.Text = "Settings"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem69)
        Me.ToolRunMF.DropDownItems.Add(Me.SettingsToolStripMenuItem6)
        Me.SettingsToolStripMenuItem6.Name = "SettingsToolStripMenuItem6"
        Me.SettingsToolStripMenuItem6.Text = "Settings"
        Me.ToolRunMF.DropDownItems.Add(Me.AirflowToolStripMenuItem)
        Me.AirflowToolStripMenuItem.Name = "AirflowToolStripMenuItem"
        Me.AirflowToolStripMenuItem.Text = "Airflow"
        Me.ToolRunMF.DropDownItems.Add(Me.ThermodynamicToolStripMenuItem)
        Me.ThermodynamicToolStripMenuItem.Name = "ThermodynamicToolStripMenuItem"
        Me.ThermodynamicToolStripMenuItem.Text = "Thermodynamic"
        Me.ToolRunMF.DropDownItems.Add(Me.ContaminantToolStripMenuItem)
        Me.ContaminantToolStripMenuItem.Name = "ContaminantToolStripMenuItem"
        Me.ContaminantToolStripMenuItem.Text = "Contaminant"
        Me.ToolRunMF.DropDownItems.Add(Me.DynamicToolStripMenuItem)
        Me.DynamicToolStripMenuItem.Name = "DynamicToolStripMenuItem"
        Me.DynamicToolStripMenuItem.Text = "Dynamic"
        Me.ToolRunMF.DropDownItems.Add(Me.FireToolStripMenuItem)
        Me.FireToolStripMenuItem.Name = "FireToolStripMenuItem"
        Me.FireToolStripMenuItem.Text = "Fire"
        Me.ToolRunMF.DropDownItems.Add(Me.DPMToolStripMenuItem)
        Me.DPMToolStripMenuItem.Name = "DPMToolStripMenuItem"
        Me.DPMToolStripMenuItem.Text = "DPM"
        Me.ToolRunMF.DropDownItems.Add(Me.DustToolStripMenuItem)
        Me.DustToolStripMenuItem.Name = "DustToolStripMenuItem"
        Me.DustToolStripMenuItem.Text = "Dust"
        Me.ToolRunMF.DropDownItems.Add(Me.ExplosiveToolStripMenuItem)
        Me.ExplosiveToolStripMenuItem.Name = "ExplosiveToolStripMenuItem"
        Me.ExplosiveToolStripMenuItem.Text = "Explosive"
        Me.ToolRunMF.DropDownItems.Add(Me.GasToolStripMenuItem)
        Me.GasToolStripMenuItem.Name = "GasToolStripMenuItem"
        Me.GasToolStripMenuItem.Text = "Gas"
        Me.ToolRunMF.DropDownItems.Add(Me.RadonToolStripMenuItem)
        Me.RadonToolStripMenuItem.Name = "RadonToolStripMenuItem"
        Me.RadonToolStripMenuItem.Text = "Radon"
        Me.ToolRunMF.DropDownItems.Add(Me.RecirculationToolStripMenuItem)
        Me.RecirculationToolStripMenuItem.Name = "RecirculationToolStripMenuItem"
        Me.RecirculationToolStripMenuItem.Text = "Recirculation"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem70)
        Me.ToolRunMF.DropDownItems.Add(Me.EnvironmentToolStripMenuItem)
        Me.EnvironmentToolStripMenuItem.Name = "EnvironmentToolStripMenuItem"
        Me.EnvironmentToolStripMenuItem.Text = "Environment"
        Me.ToolRunMF.DropDownItems.Add(Me.CreateSurfaceToolStripMenuItem)
        Me.CreateSurfaceToolStripMenuItem.Name = "CreateSurfaceToolStripMenuItem"
        Me.CreateSurfaceToolStripMenuItem.Text = "Create Surface"
        Me.ToolRunMF.DropDownItems.Add(Me.FuseToolStripMenuItem)
        Me.FuseToolStripMenuItem.Name = "FuseToolStripMenuItem"
        Me.FuseToolStripMenuItem.Text = "Fuse"
        Me.ToolRunMF.DropDownItems.Add(Me.SmallGaps001ToolStripMenuItem)
        Me.SmallGaps001ToolStripMenuItem.Name = "SmallGaps001ToolStripMenuItem"
        Me.SmallGaps001ToolStripMenuItem.Text = "Small Gaps001"
        Me.ToolRunMF.DropDownItems.Add(Me.MediumGaps01ToolStripMenuItem)
        Me.MediumGaps01ToolStripMenuItem.Name = "MediumGaps01ToolStripMenuItem"
        Me.MediumGaps01ToolStripMenuItem.Text = "Medium Gaps01"
        Me.ToolRunMF.DropDownItems.Add(Me.LargeGaps1ToolStripMenuItem)
        Me.LargeGaps1ToolStripMenuItem.Name = "LargeGaps1ToolStripMenuItem"
        Me.LargeGaps1ToolStripMenuItem.Text = "Large Gaps1"
        Me.ToolRunMF.DropDownItems.Add(Me.StaticScriptToolStripMenuItem1)
        Me.StaticScriptToolStripMenuItem1.Name = "StaticScriptToolStripMenuItem1"
        Me.StaticScriptToolStripMenuItem1.Text = "Static Script"
        Me.ToolRunMF.DropDownItems.Add(Me.DynamicScriptToolStripMenuItem1)
        Me.DynamicScriptToolStripMenuItem1.Name = "DynamicScriptToolStripMenuItem1"
        Me.DynamicScriptToolStripMenuItem1.Text = "Dynamic Script"
        Me.ToolRunMF.DropDownItems.Add(Me.ThermoFlywheelToolStripMenuItem)
        Me.ThermoFlywheelToolStripMenuItem.Name = "ThermoFlywheelToolStripMenuItem"
        Me.ThermoFlywheelToolStripMenuItem.Text = "Thermo Flywheel"
        Me.ToolRunMF.DropDownItems.Add(Me.toolLicenseShort)
        Me.toolLicenseShort.Name = "toolLicenseShort"
        Me.toolLicenseShort.Text = "License Short"
        Me.ToolRunMF.DropDownItems.Add(Me.AuditToolToolStripMenuItem)
        Me.AuditToolToolStripMenuItem.Name = "AuditToolToolStripMenuItem"
        Me.AuditToolToolStripMenuItem.Text = "Audit Tool"
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem64)
        Me.ToolRunMF.DropDownItems.Add(Me.ToolStripMenuItem73)
        Me.ToolRunMF.DropDownItems.Add(Me.PlaceRefugeToolStripMenuItem)
        Me.PlaceRefugeToolStripMenuItem.Name = "PlaceRefugeToolStripMenuItem"
        Me.PlaceRefugeToolStripMenuItem.Text = "Place Refuge"
        Me.ToolRunMF.DropDownItems.Add(Me.FreeSplitToolStripMenuItem)
        Me.FreeSplitToolStripMenuItem.Name = "FreeSplitToolStripMenuItem"
        Me.FreeSplitToolStripMenuItem.Text = "Free Split"
        Me.SimStrip.Items.Add(Me.ToolStripButton3)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.SimStrip.Items.Add(Me.ToolStripSeparatorBeforeStandardSimTool)
        Me.SimStrip.Items.Add(Me.ToolStripMenuItem74)
        Me.ToolRunMF.DropDownItems.Add(Me.FreeSplitToolStripMenuItem2)
        Me.FreeSplitToolStripMenuItem2.Name = "FreeSplitToolStripMenuItem2"
        Me.FreeSplitToolStripMenuItem2.Text = "Free Split"
        Me.ToolRunMF.DropDownItems.Add(Me.Free2ToolStripMenuItem)
        Me.Free2ToolStripMenuItem.Name = "Free2ToolStripMenuItem"
        Me.Free2ToolStripMenuItem.Text = "Free2"
        Me.ToolRunMF.DropDownItems.Add(Me.FreeSplitHighlightToolStripMenuItem)
        Me.FreeSplitHighlightToolStripMenuItem.Name = "FreeSplitHighlightToolStripMenuItem"
        Me.FreeSplitHighlightToolStripMenuItem.Text = "Free Split Highlight"
        Me.ToolRunMF.DropDownItems.Add(Me.IncreaseToolStripMenuItem)
        Me.IncreaseToolStripMenuItem.Name = "IncreaseToolStripMenuItem"
        Me.IncreaseToolStripMenuItem.Text = "Increase"
        Me.ToolRunMF.DropDownItems.Add(Me.DecreaseToolStripMenuItem)
        Me.DecreaseToolStripMenuItem.Name = "DecreaseToolStripMenuItem"
        Me.DecreaseToolStripMenuItem.Text = "Decrease"
        Me.SimStrip.Items.Add(Me.ToolsimHeat)
        Me.ToolsimHeat.Name = "ToolsimHeat"
        Me.ToolsimHeat.Text = "Toolsim Heat"
        Me.ToolsimHeat.DropDownItems.Add(Me.ContaminantToolStripMenuItem1)
        Me.ContaminantToolStripMenuItem1.Name = "ContaminantToolStripMenuItem1"
        Me.ContaminantToolStripMenuItem1.Text = "Contaminant"
        Me.ToolsimHeat.DropDownItems.Add(Me.DustToolStripMenuItem1)
        Me.DustToolStripMenuItem1.Name = "DustToolStripMenuItem1"
        Me.DustToolStripMenuItem1.Text = "Dust"
        Me.ToolsimHeat.DropDownItems.Add(Me.DPMToolStripMenuItem1)
        Me.DPMToolStripMenuItem1.Name = "DPMToolStripMenuItem1"
        Me.DPMToolStripMenuItem1.Text = "DPM"
        Me.ToolsimHeat.DropDownItems.Add(Me.GasToolStripMenuItem1)
        Me.GasToolStripMenuItem1.Name = "GasToolStripMenuItem1"
        Me.GasToolStripMenuItem1.Text = "Gas"
        Me.ToolsimHeat.DropDownItems.Add(Me.RadonToolStripMenuItem1)
        Me.RadonToolStripMenuItem1.Name = "RadonToolStripMenuItem1"
        Me.RadonToolStripMenuItem1.Text = "Radon"
        Me.ToolsimHeat.DropDownItems.Add(Me.LockToolStripMenuItem)
        Me.LockToolStripMenuItem.Name = "LockToolStripMenuItem"
        Me.LockToolStripMenuItem.Text = "Lock"
        Me.ToolsimHeat.DropDownItems.Add(Me.UnlockToolStripMenuItem)
        Me.UnlockToolStripMenuItem.Name = "UnlockToolStripMenuItem"
        Me.UnlockToolStripMenuItem.Text = "Unlock"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem75)
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem76)
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Text = "ToolStripMenuItem76"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem79)
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Text = "ToolStripMenuItem79"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripSeparator8)
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem80)
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Text = "ToolStripMenuItem80"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem81)
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Text = "ToolStripMenuItem81"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripSeparator9)
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem82)
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Text = "ToolStripMenuItem82"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem83)
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Text = "ToolStripMenuItem83"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripSeparator11)
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem84)
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Text = "ToolStripMenuItem84"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem85)
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Text = "ToolStripMenuItem85"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem86)
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Text = "ToolStripMenuItem86"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripSeparator13)
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem87)
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Text = "ToolStripMenuItem87"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem88)
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Text = "ToolStripMenuItem88"
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripSeparator16)
        Me.ToolsimHeat.DropDownItems.Add(Me.ToolStripMenuItem89)
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Text = "ToolStripMenuItem89"
        Me.SimStrip.Items.Add(Me.cmbStage)
        Me.cmbStage.Name = "cmbStage"
        Me.mnuToolHideShow.Items.Add(Me.HideToolStripMenuItem)
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Text = "Hide"
        Me.mnuToolHideShow.Items.Add(Me.ToolStripMenuItem90)
        Me.mnuToolHideShow.Items.Add(Me.ShowAllToolStripMenuItem)
        Me.ShowAllToolStripMenuItem.Name = "ShowAllToolStripMenuItem"
        Me.ShowAllToolStripMenuItem.Text = "Show All"
        Me.mnuToolHideShow.Items.Add(Me.ToolStripMenuItem91)
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Text = "ToolStripMenuItem91"
        Me.SimStrip.Items.Add(Me.toolStageLock)
        Me.toolStageLock.Name = "toolStageLock"
        Me.toolStageLock.Text = "Stage Lock"
        Me.mnuHeatSimOptions.Items.Add(Me.StandardToolStripMenuItem)
        Me.StandardToolStripMenuItem.Name = "StandardToolStripMenuItem"
        Me.StandardToolStripMenuItem.Text = "Standard"
        Me.mnuHeatSimOptions.Items.Add(Me.ToolStripMenuItem77)
        Me.mnuHeatSimOptions.Items.Add(Me.DailyFlywheelToolStripMenuItem)
        Me.DailyFlywheelToolStripMenuItem.Name = "DailyFlywheelToolStripMenuItem"
        Me.DailyFlywheelToolStripMenuItem.Text = "Daily Flywheel"
        Me.mnuHeatSimOptions.Items.Add(Me.ToolStripMenuItem78)
        Me.mnuHeatSimOptions.Items.Add(Me.SettingsToolStripMenuItem7)
        Me.SettingsToolStripMenuItem7.Name = "SettingsToolStripMenuItem7"
        Me.SettingsToolStripMenuItem7.Text = "Settings"
        Me.mnuHeatSimOptions.Items.Add(Me.EnvironmentToolStripMenuItem1)
        Me.EnvironmentToolStripMenuItem1.Name = "EnvironmentToolStripMenuItem1"
        Me.EnvironmentToolStripMenuItem1.Text = "Environment"
        Me.mnuHeatSimOptions.Items.Add(Me.HeatToolStripMenuItem)
        Me.HeatToolStripMenuItem.Name = "HeatToolStripMenuItem"
        Me.HeatToolStripMenuItem.Text = "Heat"
        Me.mnuHeatSimOptions.Items.Add(Me.FlywheelDailyToolStripMenuItem)
        Me.FlywheelDailyToolStripMenuItem.Name = "FlywheelDailyToolStripMenuItem"
        Me.FlywheelDailyToolStripMenuItem.Text = "Flywheel Daily"
        Me.SimStrip.Items.Add(Me.btnMeasureItems)
        Me.btnMeasureItems.Name = "btnMeasureItems"
        Me.btnMeasureItems.Text = "Measure Items"
        Me.mnuMeasureItems.Items.Add(Me.btnMeasureDirect)
        Me.btnMeasureDirect.Name = "btnMeasureDirect"
        Me.btnMeasureDirect.Text = "Measure Direct"
        Me.mnuMeasureItems.Items.Add(Me.btnMeasureShort)
        Me.btnMeasureShort.Name = "btnMeasureShort"
        Me.btnMeasureShort.Text = "Measure Short"
        Me.mnuMeasureItems.Items.Add(Me.btnMeasureResist)
        Me.btnMeasureResist.Name = "btnMeasureResist"
        Me.btnMeasureResist.Text = "Measure Resist"
        Me.mnuMeasureItems.Items.Add(Me.btnMeasureFree)
        Me.btnMeasureFree.Name = "btnMeasureFree"
        Me.btnMeasureFree.Text = "Measure Free"
        Me.mnuMeasureItems.Items.Add(Me.ToolStripMenuItem95)
        Me.mnuMeasureItems.Items.Add(Me.GraphToolStripMenuItem1)
        Me.GraphToolStripMenuItem1.Name = "GraphToolStripMenuItem1"
        Me.GraphToolStripMenuItem1.Text = "Graph"
        Me.mnuMeasureItems.Items.Add(Me.TESTToolStripMenuItem)
        Me.TESTToolStripMenuItem.Name = "TESTToolStripMenuItem"
        Me.TESTToolStripMenuItem.Text = "TEST"
        Me.mnuMeasureItems.Items.Add(Me.Autosave1ToolStripMenuItem)
        Me.Autosave1ToolStripMenuItem.Name = "Autosave1ToolStripMenuItem"
        Me.Autosave1ToolStripMenuItem.Text = "Autosave1"
        Me.mnuMeasureItems.Items.Add(Me.BackupToolStripMenuItem)
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Text = "Backup"
        Me.mnuMeasureItems.Items.Add(Me.BackupTestToolStripMenuItem)
        Me.BackupTestToolStripMenuItem.Name = "BackupTestToolStripMenuItem"
        Me.BackupTestToolStripMenuItem.Text = "Backup Test"
        Me.mnuMeasureItems.Items.Add(Me.btnMeasureHoriz)
        Me.btnMeasureHoriz.Name = "btnMeasureHoriz"
        Me.btnMeasureHoriz.Text = "Measure Horiz"
        Me.mnuMeasureItems.Items.Add(Me.RecoveryToolStripMenuItem)
        Me.RecoveryToolStripMenuItem.Name = "RecoveryToolStripMenuItem"
        Me.RecoveryToolStripMenuItem.Text = "Recovery"
        Me.mnuMeasureItems.Items.Add(Me.AutoBackupsToolStripMenuItem)
        Me.AutoBackupsToolStripMenuItem.Name = "AutoBackupsToolStripMenuItem"
        Me.AutoBackupsToolStripMenuItem.Text = "Auto Backups"
        Me.mnuMeasureItems.Items.Add(Me.ToolStripMenuItem93)
        Me.mnuMeasureItems.Items.Add(Me.BackupFormToolStripMenuItem)
        Me.BackupFormToolStripMenuItem.Name = "BackupFormToolStripMenuItem"
        Me.BackupFormToolStripMenuItem.Text = "Backup Form"
        Me.mnuMeasureItems.Items.Add(Me.ClearToolStripMenuItem)
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Text = "Clear"
        Me.mnuMeasureItems.Items.Add(Me.InsertToolStripMenuItem)
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Text = "Insert"
        Me.mnuMeasureItems.Items.Add(Me.TriggerBackupToolStripMenuItem)
        Me.TriggerBackupToolStripMenuItem.Name = "TriggerBackupToolStripMenuItem"
        Me.TriggerBackupToolStripMenuItem.Text = "Trigger Backup"
        Me.mnuMeasureItems.Items.Add(Me.ToolStripMenuItem35)
        Me.mnuMeasureItems.Items.Add(Me.SettingsToolStripMenuItem8)
        Me.SettingsToolStripMenuItem8.Name = "SettingsToolStripMenuItem8"
        Me.SettingsToolStripMenuItem8.Text = "Settings"
        Me.mnuMeasureItems.Items.Add(Me.ToolStripMenuItem94)
        Me.mnuMeasureItems.Items.Add(Me.TestmfireToolStripMenuItem)
        Me.TestmfireToolStripMenuItem.Name = "TestmfireToolStripMenuItem"
        Me.TestmfireToolStripMenuItem.Text = "Testmfire"
        Me.mnuMeasureItems.Items.Add(Me.OneDriveToolStripMenuItem4)
        Me.OneDriveToolStripMenuItem4.Name = "OneDriveToolStripMenuItem4"
        Me.OneDriveToolStripMenuItem4.Text = "One Drive"
        Me.mnuMeasureItems.Items.Add(Me.OpenToolStripMenuItem)
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Text = "Open"
        Me.mnuMeasureItems.Items.Add(Me.SaveToolStripMenuItem)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "Save"
        Me.mnuMeasureItems.Items.Add(Me.SaveAsToolStripMenuItem)
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        Me.mnuMeasureItems.Items.Add(Me.ExplorerIntegrationToolStripMenuItem)
        Me.ExplorerIntegrationToolStripMenuItem.Name = "ExplorerIntegrationToolStripMenuItem"
        Me.ExplorerIntegrationToolStripMenuItem.Text = "Explorer Integration"
        Me.mnuMeasureItems.Items.Add(Me.QuickSettingsToolStripMenuItem)
        Me.QuickSettingsToolStripMenuItem.Name = "QuickSettingsToolStripMenuItem"
        Me.QuickSettingsToolStripMenuItem.Text = "Quick Settings"
        Me.mnuMeasureItems.Items.Add(Me.ToolStripMenuItem15)
        Me.mnuMeasureItems.Items.Add(Me.mnuDynaDust)
        Me.mnuDynaDust.Name = "mnuDynaDust"
        Me.mnuDynaDust.Text = "Dyna Dust"
        Me.mnuMeasureItems.Items.Add(Me.menuMultiDynaDust)
        Me.menuMultiDynaDust.Name = "menuMultiDynaDust"
        Me.menuMultiDynaDust.Text = "Multi Dyna Dust"
        Me.mnuMeasureItems.Items.Add(Me.ToolStripMenuItem23)
        Me.mnuMeasureItems.Items.Add(Me.ToolStripSeparatorBeforeDyanmicSim)
        Me.mnuMeasureItems.Items.Add(Me.toolNewMessageAvailable)
        Me.toolNewMessageAvailable.Name = "toolNewMessageAvailable"
        Me.toolNewMessageAvailable.Text = "New Message Available"
        Me.mnuMeasureItems.Items.Add(Me.toolMenuUpdateAvailable)
        Me.toolMenuUpdateAvailable.Name = "toolMenuUpdateAvailable"
        Me.toolMenuUpdateAvailable.Text = "Menu Update Available"
        Me.mnuMeasureItems.Items.Add(Me.toolMaintenanceLabel)
        Me.toolMaintenanceLabel.Name = "toolMaintenanceLabel"
        Me.toolMaintenanceLabel.Text = "Maintenance Label"
        Me.mnuMeasureItems.Items.Add(Me.btnMeasureRoutes)
        Me.btnMeasureRoutes.Name = "btnMeasureRoutes"
        Me.btnMeasureRoutes.Text = "Measure Routes"
        Me.mnuMeasureItems.Items.Add(Me.SchematicTestToolStripMenuItem)
        Me.SchematicTestToolStripMenuItem.Name = "SchematicTestToolStripMenuItem"
        Me.SchematicTestToolStripMenuItem.Text = "Schematic Test"
        Me.mnuMeasureItems.Items.Add(Me.ToolStripMenuItem16)
        Me.mnuMeasureItems.Items.Add(Me.btnMeasureRefuge)
        Me.btnMeasureRefuge.Name = "btnMeasureRefuge"
        Me.btnMeasureRefuge.Text = "Measure Refuge"
        Me.mnuMeasureItems.Items.Add(Me.btnMeasureDuct)
        Me.btnMeasureDuct.Name = "btnMeasureDuct"
        Me.btnMeasureDuct.Text = "Measure Duct"
        Me.mnuMeasureItems.Items.Add(Me.PQCalTestToolStripMenuItem)
        Me.PQCalTestToolStripMenuItem.Name = "PQCalTestToolStripMenuItem"
        Me.PQCalTestToolStripMenuItem.Text = "PQ Cal Test"
        Me.mnuMeasureItems.Items.Add(Me.ToolStripSeparatorBeforeMeasureTool)
        Me.mnuMeasureItems.Items.Add(Me.ToolStripSeparatorBeforeHVACTool)
        Me.SimStrip.Items.Add(Me.ToolStripButton4)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.SimStrip.Items.Add(Me.ToolSelect)
        Me.ToolSelect.Name = "ToolSelect"
        Me.ToolSelect.Text = "Select"
        Me.ToolSelect.DropDownItems.Add(Me.SelectToolStripMenuItem)
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        Me.SelectToolStripMenuItem.Text = "Select"
        Me.ToolSelect.DropDownItems.Add(Me.AdvancedSelectToolStripMenuItem)
        Me.AdvancedSelectToolStripMenuItem.Name = "AdvancedSelectToolStripMenuItem"
        Me.AdvancedSelectToolStripMenuItem.Text = "Advanced Select"
        Me.SimStrip.Items.Add(Me.ToolPan)
        Me.ToolPan.Name = "ToolPan"
        Me.ToolPan.Text = "Pan"
        Me.SimStrip.Items.Add(Me.ToolStripDropDownButton1)
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Text = "Strip Drop Down Button1"
        Me.SimStrip.Items.Add(Me.ToolStripDropDownButton3)
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Text = "Strip Drop Down Button3"
        Me.SimStrip.Items.Add(Me.ToolStripDropDownButton2)
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Text = "Strip Drop Down Button2"
        Me.SimStrip.Items.Add(Me.ToolStripDropDownButton4)
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Text = "Strip Drop Down Button4"
        Me.ToolStripDropDownButton4.DropDownItems.Add(Me.PasteAirwaysFromClipboardToolStripMenuItem)
        Me.PasteAirwaysFromClipboardToolStripMenuItem.Name = "PasteAirwaysFromClipboardToolStripMenuItem"
        Me.PasteAirwaysFromClipboardToolStripMenuItem.Text = "Paste Airways From Clipboard"
        Me.ToolStripDropDownButton4.DropDownItems.Add(Me.TrueCoordinatesToolStripMenuItem)
        Me.TrueCoordinatesToolStripMenuItem.Name = "TrueCoordinatesToolStripMenuItem"
        Me.TrueCoordinatesToolStripMenuItem.Text = "True Coordinates"
        Me.ToolStripDropDownButton4.DropDownItems.Add(Me.LocalCoordinatesToolStripMenuItem)
        Me.LocalCoordinatesToolStripMenuItem.Name = "LocalCoordinatesToolStripMenuItem"
        Me.LocalCoordinatesToolStripMenuItem.Text = "Local Coordinates"
        Me.ToolStripDropDownButton4.DropDownItems.Add(Me.ConstructWaterwayToolStripMenuItem)
        Me.ConstructWaterwayToolStripMenuItem.Name = "ConstructWaterwayToolStripMenuItem"
        Me.ConstructWaterwayToolStripMenuItem.Text = "Construct Waterway"
        Me.SimStrip.Items.Add(Me.ToolStripDropDownButton5)
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Text = "Strip Drop Down Button5"
        Me.SimStrip.Items.Add(Me.ToolStripDropDownButton6)
        Me.ToolStripDropDownButton6.Name = "ToolStripDropDownButton6"
        Me.ToolStripDropDownButton6.Text = "Strip Drop Down Button6"
        Me.ToolStripDropDownButton6.DropDownItems.Add(Me.SelectReferencesToolStripMenuItem)
        Me.SelectReferencesToolStripMenuItem.Name = "SelectReferencesToolStripMenuItem"
        Me.SelectReferencesToolStripMenuItem.Text = "Select References"
        Me.SimStrip.Items.Add(Me.ToolsimAir)
        Me.ToolsimAir.Name = "ToolsimAir"
        Me.ToolsimAir.Text = "Toolsim Air"
        Me.mnuAirSimOptions.Items.Add(Me.GradientToolStripMenuItem)
        Me.GradientToolStripMenuItem.Name = "GradientToolStripMenuItem"
        Me.GradientToolStripMenuItem.Text = "Gradient"
        Me.mnuAirSimOptions.Items.Add(Me.HardyCrossToolStripMenuItem)
        Me.HardyCrossToolStripMenuItem.Name = "HardyCrossToolStripMenuItem"
        Me.HardyCrossToolStripMenuItem.Text = "Hardy Cross"
        Me.mnuAirSimOptions.Items.Add(Me.ToolStripSeparator20)
        Me.mnuAirSimOptions.Items.Add(Me.AirSettingToolStripMenuItem)
        Me.AirSettingToolStripMenuItem.Name = "AirSettingToolStripMenuItem"
        Me.AirSettingToolStripMenuItem.Text = "Air Setting"
        Me.mnuAirSimOptions.Items.Add(Me.AirflowSetToolStripMenuItem)
        Me.AirflowSetToolStripMenuItem.Name = "AirflowSetToolStripMenuItem"
        Me.AirflowSetToolStripMenuItem.Text = "Airflow Set"
        Me.mnuAirSimOptions.Items.Add(Me.ConfidenceSetToolStripMenuItem)
        Me.ConfidenceSetToolStripMenuItem.Name = "ConfidenceSetToolStripMenuItem"
        Me.ConfidenceSetToolStripMenuItem.Text = "Confidence Set"
        Me.mnuAirSimOptions.Items.Add(Me.EnvironSetToolStripMenuItem)
        Me.EnvironSetToolStripMenuItem.Name = "EnvironSetToolStripMenuItem"
        Me.EnvironSetToolStripMenuItem.Text = "Environ Set"
        Me.mnuAirSimOptions.Items.Add(Me.ConfidenceToolStripMenuItem)
        Me.ConfidenceToolStripMenuItem.Name = "ConfidenceToolStripMenuItem"
        Me.ConfidenceToolStripMenuItem.Text = "Confidence"
        Me.mnuAirSimOptions.Items.Add(Me.ToolStripSeparator6)
        Me.mnuAirSimOptions.Items.Add(Me.AirwayBendsToolStripMenuItem)
        Me.AirwayBendsToolStripMenuItem.Name = "AirwayBendsToolStripMenuItem"
        Me.AirwayBendsToolStripMenuItem.Text = "Airway Bends"
        Me.mnuAirSimOptions.Items.Add(Me.GoalseekingToolStripMenuItem)
        Me.GoalseekingToolStripMenuItem.Name = "GoalseekingToolStripMenuItem"
        Me.GoalseekingToolStripMenuItem.Text = "Goalseeking"
        Me.mnuAirSimOptions.Items.Add(Me.ConstructRefugeToolStripMenuItem)
        Me.ConstructRefugeToolStripMenuItem.Name = "ConstructRefugeToolStripMenuItem"
        Me.ConstructRefugeToolStripMenuItem.Text = "Construct Refuge"
        Me.SimStrip.Items.Add(Me.ToolButtonPerspective)
        Me.ToolButtonPerspective.Name = "ToolButtonPerspective"
        Me.ToolButtonPerspective.Text = "Button Perspective"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripSeparator26)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.MenuSavedViews)
        Me.MenuSavedViews.Name = "MenuSavedViews"
        Me.MenuSavedViews.Text = "Saved Views"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.AnnualFlywheelToolStripMenuItem)
        Me.AnnualFlywheelToolStripMenuItem.Name = "AnnualFlywheelToolStripMenuItem"
        Me.AnnualFlywheelToolStripMenuItem.Text = "Annual Flywheel"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripSeparator24)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem49)
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Text = "ToolStripMenuItem49"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ExplosivesToolStripMenuItem)
        Me.ExplosivesToolStripMenuItem.Name = "ExplosivesToolStripMenuItem"
        Me.ExplosivesToolStripMenuItem.Text = "Explosives"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.menuMultiDynaExplosive)
        Me.menuMultiDynaExplosive.Name = "menuMultiDynaExplosive"
        Me.menuMultiDynaExplosive.Text = "Multi Dyna Explosive"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.HeatSensitivityToolStripMenuItem)
        Me.HeatSensitivityToolStripMenuItem.Name = "HeatSensitivityToolStripMenuItem"
        Me.HeatSensitivityToolStripMenuItem.Text = "Heat Sensitivity"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripSeparator25)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.RecommendFanToolStripMenuItem)
        Me.RecommendFanToolStripMenuItem.Name = "RecommendFanToolStripMenuItem"
        Me.RecommendFanToolStripMenuItem.Text = "Recommend Fan"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripSeparator21)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.SelectAirwaysAnySegmentsToolStripMenuItem)
        Me.SelectAirwaysAnySegmentsToolStripMenuItem.Name = "SelectAirwaysAnySegmentsToolStripMenuItem"
        Me.SelectAirwaysAnySegmentsToolStripMenuItem.Text = "Select Airways Any Segments"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.SelectShortestPathMenuItem)
        Me.SelectShortestPathMenuItem.Name = "SelectShortestPathMenuItem"
        Me.SelectShortestPathMenuItem.Text = "Select Shortest Path"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.SelectShortestHorizontalMenuItem)
        Me.SelectShortestHorizontalMenuItem.Name = "SelectShortestHorizontalMenuItem"
        Me.SelectShortestHorizontalMenuItem.Text = "Select Shortest Horizontal"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem100)
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Text = "ToolStripMenuItem100"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem98)
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Text = "ToolStripMenuItem98"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripSeparator23)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem99)
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Text = "ToolStripMenuItem99"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem101)
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Text = "ToolStripMenuItem101"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripSeparator27)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem102)
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Text = "ToolStripMenuItem102"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem103)
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Text = "ToolStripMenuItem103"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripSeparator28)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem104)
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Text = "ToolStripMenuItem104"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripSeparator4)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.RunResistanceSensitivityToolStripMenuItem)
        Me.RunResistanceSensitivityToolStripMenuItem.Name = "RunResistanceSensitivityToolStripMenuItem"
        Me.RunResistanceSensitivityToolStripMenuItem.Text = "Run Resistance Sensitivity"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.RunHeatSensitivityToolStripMenuItem)
        Me.RunHeatSensitivityToolStripMenuItem.Name = "RunHeatSensitivityToolStripMenuItem"
        Me.RunHeatSensitivityToolStripMenuItem.Text = "Run Heat Sensitivity"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.CompareDataToolStripMenuItem)
        Me.CompareDataToolStripMenuItem.Name = "CompareDataToolStripMenuItem"
        Me.CompareDataToolStripMenuItem.Text = "Compare Data"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.ToolStripMenuItem97)
        Me.ToolButtonPerspective.DropDownItems.Add(Me.MoveModelToolStripMenuItem)
        Me.MoveModelToolStripMenuItem.Name = "MoveModelToolStripMenuItem"
        Me.MoveModelToolStripMenuItem.Text = "Move Model"
        Me.ToolButtonPerspective.DropDownItems.Add(Me.MoveReferencesToolStripMenuItem)
        Me.MoveReferencesToolStripMenuItem.Name = "MoveReferencesToolStripMenuItem"
        Me.MoveReferencesToolStripMenuItem.Text = "Move References"
        Me.StatusStrip.Items.Add(Me.statusRoomCount)
        Me.statusRoomCount.Name = "statusRoomCount"
        Me.statusRoomCount.Text = ""
        Me.StatusStrip.Items.Add(Me.statusDoorCount)
        Me.statusDoorCount.Name = "statusDoorCount"
        Me.statusDoorCount.Text = ""
        Me.MainMenu.Items.Add(Me.menuHelp)
        Me.menuHelp.Name = "menuHelp"
        Me.menuHelp.Text = "Help"
        Me.menuHelp.DropDownItems.Add(Me.AboutToolStripMenuItem)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "About"
        Me.menuHelp.DropDownItems.Add(Me.QuickHelpToolStripMenuItem)
        Me.QuickHelpToolStripMenuItem.Name = "QuickHelpToolStripMenuItem"
        Me.QuickHelpToolStripMenuItem.Text = "Quick Help"
        Me.menuHelp.DropDownItems.Add(Me.VentsimSupportForumsToolStripMenuItem)
        Me.VentsimSupportForumsToolStripMenuItem.Name = "VentsimSupportForumsToolStripMenuItem"
        Me.VentsimSupportForumsToolStripMenuItem.Text = "Ventsim Support Forums"
        Me.menuHelp.DropDownItems.Add(Me.MibeviaToolsToolStripMenuItem)
        Me.MibeviaToolsToolStripMenuItem.Name = "MibeviaToolsToolStripMenuItem"
        Me.MibeviaToolsToolStripMenuItem.Text = "Mibevia Tools"
        Me.menuHelp.DropDownItems.Add(Me.VODAssessmentToolStripMenuItem)
        Me.VODAssessmentToolStripMenuItem.Name = "VODAssessmentToolStripMenuItem"
        Me.VODAssessmentToolStripMenuItem.Text = "VOD Assessment"
        Me.menuHelp.DropDownItems.Add(Me.FanSelectionToolStripMenuItem)
        Me.FanSelectionToolStripMenuItem.Name = "FanSelectionToolStripMenuItem"
        Me.FanSelectionToolStripMenuItem.Text = "Fan Selection"
        Me.menuHelp.DropDownItems.Add(Me.WelcomeScreenToolStripMenuItem)
        Me.WelcomeScreenToolStripMenuItem.Name = "WelcomeScreenToolStripMenuItem"
        Me.WelcomeScreenToolStripMenuItem.Text = "Welcome Screen"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripMenuItem13)
        Me.menuHelp.DropDownItems.Add(Me.DisplayManualToolStripMenuItem)
        Me.DisplayManualToolStripMenuItem.Name = "DisplayManualToolStripMenuItem"
        Me.DisplayManualToolStripMenuItem.Text = "Display Manual"
        Me.menuHelp.DropDownItems.Add(Me.UploadSpanishManualToolStripMenuItem)
        Me.UploadSpanishManualToolStripMenuItem.Name = "UploadSpanishManualToolStripMenuItem"
        Me.UploadSpanishManualToolStripMenuItem.Text = "Upload Spanish Manual"
        Me.menuHelp.DropDownItems.Add(Me.CheckForUpdateToolStripMenuItem)
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Text = "Check For Update"
        Me.menuHelp.DropDownItems.Add(Me.LoadMessagesToolStripMenuItem)
        Me.LoadMessagesToolStripMenuItem.Name = "LoadMessagesToolStripMenuItem"
        Me.LoadMessagesToolStripMenuItem.Text = "Load Messages"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripMenuItem14)
        Me.menuHelp.DropDownItems.Add(Me.SystemInfoToolStripMenuItem)
        Me.SystemInfoToolStripMenuItem.Name = "SystemInfoToolStripMenuItem"
        Me.SystemInfoToolStripMenuItem.Text = "System Info"
        Me.menuHelp.DropDownItems.Add(Me.DirectXInfoToolStripMenuItem)
        Me.DirectXInfoToolStripMenuItem.Name = "DirectXInfoToolStripMenuItem"
        Me.DirectXInfoToolStripMenuItem.Text = "Direct X Info"
        Me.menuHelp.DropDownItems.Add(Me.sep144)
        Me.menuHelp.DropDownItems.Add(Me.mnuLicenseManager2)
        Me.mnuLicenseManager2.Name = "mnuLicenseManager2"
        Me.mnuLicenseManager2.Text = "License Manager2"
        Me.menuHelp.DropDownItems.Add(Me.EscapeRoutesToolStripMenuItem)
        Me.EscapeRoutesToolStripMenuItem.Name = "EscapeRoutesToolStripMenuItem"
        Me.EscapeRoutesToolStripMenuItem.Text = "Escape Routes"
        Me.menuHelp.DropDownItems.Add(Me.Mibevia2018ToolStripMenuItem)
        Me.Mibevia2018ToolStripMenuItem.Name = "Mibevia2018ToolStripMenuItem"
        Me.Mibevia2018ToolStripMenuItem.Text = "Mibevia2018"
        Me.menuHelp.DropDownItems.Add(Me.SelectRoomsToolStripMenuItem)
        Me.SelectRoomsToolStripMenuItem.Name = "SelectRoomsToolStripMenuItem"
        Me.SelectRoomsToolStripMenuItem.Text = "Select Rooms"
        Me.menuHelp.DropDownItems.Add(Me.SelectDoorsToolStripMenuItem)
        Me.SelectDoorsToolStripMenuItem.Name = "SelectDoorsToolStripMenuItem"
        Me.SelectDoorsToolStripMenuItem.Text = "Select Doors"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripMenuItem105)
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Text = "ToolStripMenuItem105"
        Me.menuHelp.DropDownItems.Add(Me.RemoveFireEventsToolStripMenuItem)
        Me.RemoveFireEventsToolStripMenuItem.Name = "RemoveFireEventsToolStripMenuItem"
        Me.RemoveFireEventsToolStripMenuItem.Text = "Remove Fire Events"
        Me.menuHelp.DropDownItems.Add(Me.ClearFireMonitorsToolStripMenuItem)
        Me.ClearFireMonitorsToolStripMenuItem.Name = "ClearFireMonitorsToolStripMenuItem"
        Me.ClearFireMonitorsToolStripMenuItem.Text = "Clear Fire Monitors"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripMenuItem106)
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Text = "ToolStripMenuItem106"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripMenuItem107)
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Text = "ToolStripMenuItem107"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripSeparator35)
        Me.menuHelp.DropDownItems.Add(Me.PasteAirwaysFromClipboardIncludePresetsToolStripMenuItem)
        Me.PasteAirwaysFromClipboardIncludePresetsToolStripMenuItem.Name = "PasteAirwaysFromClipboardIncludePresetsToolStripMenuItem"
        Me.PasteAirwaysFromClipboardIncludePresetsToolStripMenuItem.Text = "Paste Airways From Clipboard Include Presets"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripMenuItem144)
        Me.ToolStripMenuItem144.Name = "ToolStripMenuItem144"
        Me.ToolStripMenuItem144.Text = "ToolStripMenuItem144"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripMenuItem145)
        Me.ToolStripMenuItem145.Name = "ToolStripMenuItem145"
        Me.ToolStripMenuItem145.Text = "ToolStripMenuItem145"
        Me.menuHelp.DropDownItems.Add(Me.TestSensorWarningEmailToolStripMenuItem)
        Me.TestSensorWarningEmailToolStripMenuItem.Name = "TestSensorWarningEmailToolStripMenuItem"
        Me.TestSensorWarningEmailToolStripMenuItem.Text = "Test Sensor Warning Email"
        Me.menuHelp.DropDownItems.Add(Me.AlarmMonitorToolStripMenuItem1)
        Me.AlarmMonitorToolStripMenuItem1.Name = "AlarmMonitorToolStripMenuItem1"
        Me.AlarmMonitorToolStripMenuItem1.Text = "Alarm Monitor"
        Me.menuHelp.DropDownItems.Add(Me.TESTToolStripMenuItem1)
        Me.TESTToolStripMenuItem1.Name = "TESTToolStripMenuItem1"
        Me.TESTToolStripMenuItem1.Text = "TEST"
        Me.menuHelp.DropDownItems.Add(Me.ToolFree)
        Me.ToolFree.Name = "ToolFree"
        Me.ToolFree.Text = "Free"
        Me.menuHelp.DropDownItems.Add(Me.ToolContinuous)
        Me.ToolContinuous.Name = "ToolContinuous"
        Me.ToolContinuous.Text = "Continuous"
        Me.menuHelp.DropDownItems.Add(Me.ToolConstructRoomFreeForm)
        Me.ToolConstructRoomFreeForm.Name = "ToolConstructRoomFreeForm"
        Me.ToolConstructRoomFreeForm.Text = "Construct Room Free Form"
        Me.menuHelp.DropDownItems.Add(Me.ToolConstructRoomOrthogonal)
        Me.ToolConstructRoomOrthogonal.Name = "ToolConstructRoomOrthogonal"
        Me.ToolConstructRoomOrthogonal.Text = "Construct Room Orthogonal"
        Me.menuHelp.DropDownItems.Add(Me.ToolConstructRoomSemiOrthogonal)
        Me.ToolConstructRoomSemiOrthogonal.Name = "ToolConstructRoomSemiOrthogonal"
        Me.ToolConstructRoomSemiOrthogonal.Text = "Construct Room Semi Orthogonal"
        Me.menuHelp.DropDownItems.Add(Me.ToolConstructRoomRectangular)
        Me.ToolConstructRoomRectangular.Name = "ToolConstructRoomRectangular"
        Me.ToolConstructRoomRectangular.Text = "Construct Room Rectangular"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripSeparator5)
        Me.menuHelp.DropDownItems.Add(Me.ToolConstructDoor)
        Me.ToolConstructDoor.Name = "ToolConstructDoor"
        Me.ToolConstructDoor.Text = "Construct Door"
        Me.menuHelp.DropDownItems.Add(Me.ToolOpenCloseDoor)
        Me.ToolOpenCloseDoor.Name = "ToolOpenCloseDoor"
        Me.ToolOpenCloseDoor.Text = "Open Close Door"
        Me.menuHelp.DropDownItems.Add(Me.ActivateToolStripMenuItem)
        Me.ActivateToolStripMenuItem.Name = "ActivateToolStripMenuItem"
        Me.ActivateToolStripMenuItem.Text = "Activate"
        Me.menuHelp.DropDownItems.Add(Me.DemoDataGeneratorToolStripMenuItem1)
        Me.DemoDataGeneratorToolStripMenuItem1.Name = "DemoDataGeneratorToolStripMenuItem1"
        Me.DemoDataGeneratorToolStripMenuItem1.Text = "Demo Data Generator"
        Me.menuHelp.DropDownItems.Add(Me.FitAirwayToDXFToolStripMenuItem)
        Me.FitAirwayToDXFToolStripMenuItem.Name = "FitAirwayToDXFToolStripMenuItem"
        Me.FitAirwayToDXFToolStripMenuItem.Text = "Fit Airway To DXF"
        Me.menuHelp.DropDownItems.Add(Me.ConvertFloorLinesToolStripMenuItem)
        Me.ConvertFloorLinesToolStripMenuItem.Name = "ConvertFloorLinesToolStripMenuItem"
        Me.ConvertFloorLinesToolStripMenuItem.Text = "Convert Floor Lines"
        Me.menuHelp.DropDownItems.Add(Me.RunQCalibrationToolStripMenuItem)
        Me.RunQCalibrationToolStripMenuItem.Name = "RunQCalibrationToolStripMenuItem"
        Me.RunQCalibrationToolStripMenuItem.Text = "Run Q Calibration"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripSeparator44)
        Me.menuHelp.DropDownItems.Add(Me.ApplyMultipliersToolStripMenuItem)
        Me.ApplyMultipliersToolStripMenuItem.Name = "ApplyMultipliersToolStripMenuItem"
        Me.ApplyMultipliersToolStripMenuItem.Text = "Apply Multipliers"
        Me.menuHelp.DropDownItems.Add(Me.ClearMultipliersToolStripMenuItem)
        Me.ClearMultipliersToolStripMenuItem.Name = "ClearMultipliersToolStripMenuItem"
        Me.ClearMultipliersToolStripMenuItem.Text = "Clear Multipliers"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripSeparator45)
        Me.menuHelp.DropDownItems.Add(Me.PermanentlyApplyMultipliersToolStripMenuItem)
        Me.PermanentlyApplyMultipliersToolStripMenuItem.Name = "PermanentlyApplyMultipliersToolStripMenuItem"
        Me.PermanentlyApplyMultipliersToolStripMenuItem.Text = "Permanently Apply Multipliers"
        Me.menuHelp.DropDownItems.Add(Me.ModelExplorerToolStripMenuItem)
        Me.ModelExplorerToolStripMenuItem.Name = "ModelExplorerToolStripMenuItem"
        Me.ModelExplorerToolStripMenuItem.Text = "Model Explorer"
        Me.menuHelp.DropDownItems.Add(Me.AnnualFlywheelResultsTool)
        Me.AnnualFlywheelResultsTool.Name = "AnnualFlywheelResultsTool"
        Me.AnnualFlywheelResultsTool.Text = "Annual Flywheel Results Tool"
        Me.menuHelp.DropDownItems.Add(Me.CalculateDistanceToRefugeToolStripMenuItem)
        Me.CalculateDistanceToRefugeToolStripMenuItem.Name = "CalculateDistanceToRefugeToolStripMenuItem"
        Me.CalculateDistanceToRefugeToolStripMenuItem.Text = "Calculate Distance To Refuge"
        Me.menuHelp.DropDownItems.Add(Me.CalculateDistanceToSurfaceToolStripMenuItem)
        Me.CalculateDistanceToSurfaceToolStripMenuItem.Name = "CalculateDistanceToSurfaceToolStripMenuItem"
        Me.CalculateDistanceToSurfaceToolStripMenuItem.Text = "Calculate Distance To Surface"
        Me.menuHelp.DropDownItems.Add(Me.LegendToolStripMenuItem)
        Me.LegendToolStripMenuItem.Name = "LegendToolStripMenuItem"
        Me.LegendToolStripMenuItem.Text = "Legend"
        Me.menuHelp.DropDownItems.Add(Me.mainMenuSetDryAirGas)
        Me.mainMenuSetDryAirGas.Name = "mainMenuSetDryAirGas"
        Me.mainMenuSetDryAirGas.Text = "Set Dry Air Gas"
        Me.menuHelp.DropDownItems.Add(Me.SimulationSettingsToolStripMenuItem)
        Me.SimulationSettingsToolStripMenuItem.Name = "SimulationSettingsToolStripMenuItem"
        Me.SimulationSettingsToolStripMenuItem.Text = "Simulation Settings"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripSeparator12)
        Me.menuHelp.DropDownItems.Add(Me.SelectIrregularToolStripMenuItem)
        Me.SelectIrregularToolStripMenuItem.Name = "SelectIrregularToolStripMenuItem"
        Me.SelectIrregularToolStripMenuItem.Text = "Select Irregular"
        Me.menuHelp.DropDownItems.Add(Me.FullAirwayInsideToolStripMenuItem)
        Me.FullAirwayInsideToolStripMenuItem.Name = "FullAirwayInsideToolStripMenuItem"
        Me.FullAirwayInsideToolStripMenuItem.Text = "Full Airway Inside"
        Me.menuHelp.DropDownItems.Add(Me.PartOfAirwayInsideToolStripMenuItem)
        Me.PartOfAirwayInsideToolStripMenuItem.Name = "PartOfAirwayInsideToolStripMenuItem"
        Me.PartOfAirwayInsideToolStripMenuItem.Text = "Part Of Airway Inside"
        Me.menuHelp.DropDownItems.Add(Me.ColorEscapeRouteDistanceToolStripMenuItem)
        Me.ColorEscapeRouteDistanceToolStripMenuItem.Name = "ColorEscapeRouteDistanceToolStripMenuItem"
        Me.ColorEscapeRouteDistanceToolStripMenuItem.Text = "Color Escape Route Distance"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripSeparator17)
        Me.menuHelp.DropDownItems.Add(Me.ConstructConveyorToolStripMenuItem)
        Me.ConstructConveyorToolStripMenuItem.Name = "ConstructConveyorToolStripMenuItem"
        Me.ConstructConveyorToolStripMenuItem.Text = "Construct Conveyor"
        Me.menuHelp.DropDownItems.Add(Me.ConstructOverpassToolStripMenuItem)
        Me.ConstructOverpassToolStripMenuItem.Name = "ConstructOverpassToolStripMenuItem"
        Me.ConstructOverpassToolStripMenuItem.Text = "Construct Overpass"
        Me.menuHelp.DropDownItems.Add(Me.toolOverpassSettings)
        Me.toolOverpassSettings.Name = "toolOverpassSettings"
        Me.toolOverpassSettings.Text = "Overpass Settings"
        Me.menuHelp.DropDownItems.Add(Me.FlywheelAnnualToolStripMenuItem)
        Me.FlywheelAnnualToolStripMenuItem.Name = "FlywheelAnnualToolStripMenuItem"
        Me.FlywheelAnnualToolStripMenuItem.Text = "Flywheel Annual"
        Me.menuHelp.DropDownItems.Add(Me.menuSecurity)
        Me.menuSecurity.Name = "menuSecurity"
        Me.menuSecurity.Text = "Security"
        Me.menuHelp.DropDownItems.Add(Me.SelectShortestDuctMenuItem)
        Me.SelectShortestDuctMenuItem.Name = "SelectShortestDuctMenuItem"
        Me.SelectShortestDuctMenuItem.Text = "Select Shortest Duct"
        Me.menuHelp.DropDownItems.Add(Me.mnuCavingBlastSimulation)
        Me.mnuCavingBlastSimulation.Name = "mnuCavingBlastSimulation"
        Me.mnuCavingBlastSimulation.Text = "Caving Blast Simulation"
        Me.menuHelp.DropDownItems.Add(Me.mnuGoafGasSimulation)
        Me.mnuGoafGasSimulation.Name = "mnuGoafGasSimulation"
        Me.mnuGoafGasSimulation.Text = "Goaf Gas Simulation"
        Me.menuHelp.DropDownItems.Add(Me.ToolConstructGoaf)
        Me.ToolConstructGoaf.Name = "ToolConstructGoaf"
        Me.ToolConstructGoaf.Text = "Construct Goaf"
        Me.menuHelp.DropDownItems.Add(Me.ToolStripMenuItem25)
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Text = "ToolStripMenuItem25"
        Me.menuHelp.DropDownItems.Add(Me.DuctCalculatorToolStripMenuItem)
        Me.DuctCalculatorToolStripMenuItem.Name = "DuctCalculatorToolStripMenuItem"
        Me.DuctCalculatorToolStripMenuItem.Text = "Duct Calculator"
        Me.SimStrip.Items.Add(Me.ToolUndoNew)
        Me.ToolUndoNew.Name = "ToolUndoNew"
        Me.ToolUndoNew.Text = "Undo New"
        Me.SimStrip.Items.Add(Me.ToolRedoNew)
        Me.ToolRedoNew.Name = "ToolRedoNew"
        Me.ToolRedoNew.Text = "Redo New"
        Me.SimStrip.Items.Add(Me.ToolUndo)
        Me.ToolUndo.Name = "ToolUndo"
        Me.ToolUndo.Text = "Undo"
        Me.SimStrip.Items.Add(Me.ToolRedo)
        Me.ToolRedo.Name = "ToolRedo"
        Me.ToolRedo.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem01)
        Me.UndoMenuItem01.Name = "UndoMenuItem01"
        Me.UndoMenuItem01.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem02)
        Me.UndoMenuItem02.Name = "UndoMenuItem02"
        Me.UndoMenuItem02.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem03)
        Me.UndoMenuItem03.Name = "UndoMenuItem03"
        Me.UndoMenuItem03.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem04)
        Me.UndoMenuItem04.Name = "UndoMenuItem04"
        Me.UndoMenuItem04.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem05)
        Me.UndoMenuItem05.Name = "UndoMenuItem05"
        Me.UndoMenuItem05.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem06)
        Me.UndoMenuItem06.Name = "UndoMenuItem06"
        Me.UndoMenuItem06.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem07)
        Me.UndoMenuItem07.Name = "UndoMenuItem07"
        Me.UndoMenuItem07.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem08)
        Me.UndoMenuItem08.Name = "UndoMenuItem08"
        Me.UndoMenuItem08.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem09)
        Me.UndoMenuItem09.Name = "UndoMenuItem09"
        Me.UndoMenuItem09.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.UndoMenuItem10)
        Me.UndoMenuItem10.Name = "UndoMenuItem10"
        Me.UndoMenuItem10.Text = "Undo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem01)
        Me.RedoMenuItem01.Name = "RedoMenuItem01"
        Me.RedoMenuItem01.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem02)
        Me.RedoMenuItem02.Name = "RedoMenuItem02"
        Me.RedoMenuItem02.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem03)
        Me.RedoMenuItem03.Name = "RedoMenuItem03"
        Me.RedoMenuItem03.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem04)
        Me.RedoMenuItem04.Name = "RedoMenuItem04"
        Me.RedoMenuItem04.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem05)
        Me.RedoMenuItem05.Name = "RedoMenuItem05"
        Me.RedoMenuItem05.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem06)
        Me.RedoMenuItem06.Name = "RedoMenuItem06"
        Me.RedoMenuItem06.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem07)
        Me.RedoMenuItem07.Name = "RedoMenuItem07"
        Me.RedoMenuItem07.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem08)
        Me.RedoMenuItem08.Name = "RedoMenuItem08"
        Me.RedoMenuItem08.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem09)
        Me.RedoMenuItem09.Name = "RedoMenuItem09"
        Me.RedoMenuItem09.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.RedoMenuItem10)
        Me.RedoMenuItem10.Name = "RedoMenuItem10"
        Me.RedoMenuItem10.Text = "Redo"
        Me.ToolRedoNew.DropDownItems.Add(Me.ToolStripSeparator18)
        Me.ToolRedoNew.DropDownItems.Add(Me.ViewScaleManagerToolStripMenuItem)
        Me.ViewScaleManagerToolStripMenuItem.Name = "ViewScaleManagerToolStripMenuItem"
        Me.ViewScaleManagerToolStripMenuItem.Text = "View Scale Manager"
        Me.ToolRedoNew.DropDownItems.Add(Me.DiamondToolStripMenuItem)
        Me.DiamondToolStripMenuItem.Name = "DiamondToolStripMenuItem"
        Me.DiamondToolStripMenuItem.Text = "Diamond"
        Me.ToolRedoNew.DropDownItems.Add(Me.ResetTextPositionsToolStripMenuItem)
        Me.ResetTextPositionsToolStripMenuItem.Name = "ResetTextPositionsToolStripMenuItem"
        Me.ResetTextPositionsToolStripMenuItem.Text = "Reset Text Positions"
        Me.ToolRedoNew.DropDownItems.Add(Me.FanInteractionStallToolStripMenuItem)
        Me.FanInteractionStallToolStripMenuItem.Name = "FanInteractionStallToolStripMenuItem"
        Me.FanInteractionStallToolStripMenuItem.Text = "Fan Interaction Stall"
        Me.ToolRedoNew.DropDownItems.Add(Me.VentSimWebinarsToolStripMenuItem)
        Me.VentSimWebinarsToolStripMenuItem.Name = "VentSimWebinarsToolStripMenuItem"
        Me.VentSimWebinarsToolStripMenuItem.Text = "Vent Sim Webinars"
        Me.ToolRedoNew.DropDownItems.Add(Me.ToolStripMenuItem92)
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Text = "ToolStripMenuItem92"
        Me.ToolRedoNew.DropDownItems.Add(Me.VentsimWebpageToolStripMenuItem)
        Me.VentsimWebpageToolStripMenuItem.Name = "VentsimWebpageToolStripMenuItem"
        Me.VentsimWebpageToolStripMenuItem.Text = "Ventsim Webpage"
        Me.ToolRedoNew.DropDownItems.Add(Me.EvalHelpMenuItem)
        Me.EvalHelpMenuItem.Name = "EvalHelpMenuItem"
        Me.EvalHelpMenuItem.Text = "Eval Help"
        Me.ToolRedoNew.DropDownItems.Add(Me.RequestUpdateMaintenanceToolStripMenuItem)
        Me.RequestUpdateMaintenanceToolStripMenuItem.Name = "RequestUpdateMaintenanceToolStripMenuItem"
        Me.RequestUpdateMaintenanceToolStripMenuItem.Text = "Request Update Maintenance"
        Me.ToolRedoNew.DropDownItems.Add(Me.ToolStripMenuItemExportMonitors)
        Me.ToolStripMenuItemExportMonitors.Name = "ToolStripMenuItemExportMonitors"
        Me.ToolStripMenuItemExportMonitors.Text = "Strip Menu Item Export Monitors"
        Me.ToolRedoNew.DropDownItems.Add(Me.ConvertToOverpassToolStripMenuItem)
        Me.ConvertToOverpassToolStripMenuItem.Name = "ConvertToOverpassToolStripMenuItem"
        Me.ConvertToOverpassToolStripMenuItem.Text = "Convert To Overpass"
        Me.ToolRedoNew.DropDownItems.Add(Me.AutoAdjustAirwaySizeToolStripMenuItem)
        Me.AutoAdjustAirwaySizeToolStripMenuItem.Name = "AutoAdjustAirwaySizeToolStripMenuItem"
        Me.AutoAdjustAirwaySizeToolStripMenuItem.Text = "Auto Adjust Airway Size"
        Me.ToolRedoNew.DropDownItems.Add(Me.ToolMoveReferenceRotateX)
        Me.ToolMoveReferenceRotateX.Name = "ToolMoveReferenceRotateX"
        Me.ToolMoveReferenceRotateX.Text = "Move Reference Rotate X"
        Me.ToolRedoNew.DropDownItems.Add(Me.ToolMoveReferenceRotateY)
        Me.ToolMoveReferenceRotateY.Name = "ToolMoveReferenceRotateY"
        Me.ToolMoveReferenceRotateY.Text = "Move Reference Rotate Y"
        Me.ToolRedoNew.DropDownItems.Add(Me.ToolStripSeparator19)
        Me.ToolRedoNew.DropDownItems.Add(Me.ShowUniqueAirwaysToolStripMenuItem)
        Me.ShowUniqueAirwaysToolStripMenuItem.Name = "ShowUniqueAirwaysToolStripMenuItem"
        Me.ShowUniqueAirwaysToolStripMenuItem.Text = "Show Unique Airways"
        Me.ToolRedoNew.DropDownItems.Add(Me.SelectUniqueAirwaysToolStripMenuItem)
        Me.SelectUniqueAirwaysToolStripMenuItem.Name = "SelectUniqueAirwaysToolStripMenuItem"
        Me.SelectUniqueAirwaysToolStripMenuItem.Text = "Select Unique Airways"
        Me.ToolRedoNew.DropDownItems.Add(Me.InvertSelectionToolStripMenuItem)
        Me.InvertSelectionToolStripMenuItem.Name = "InvertSelectionToolStripMenuItem"
        Me.InvertSelectionToolStripMenuItem.Text = "Invert Selection"
        Me.ToolRedoNew.DropDownItems.Add(Me.InvertOptionAllToolStripMenuItem)
        Me.InvertOptionAllToolStripMenuItem.Name = "InvertOptionAllToolStripMenuItem"
        Me.InvertOptionAllToolStripMenuItem.Text = "Invert Option All"
        Me.ToolRedoNew.DropDownItems.Add(Me.InvertOptionVisibleToolStripMenuItem)
        Me.InvertOptionVisibleToolStripMenuItem.Name = "InvertOptionVisibleToolStripMenuItem"
        Me.InvertOptionVisibleToolStripMenuItem.Text = "Invert Option Visible"
        Me.ToolRedoNew.DropDownItems.Add(Me.CurrentStageAsNewModelToolStripMenuItem)
        Me.CurrentStageAsNewModelToolStripMenuItem.Name = "CurrentStageAsNewModelToolStripMenuItem"
        Me.CurrentStageAsNewModelToolStripMenuItem.Text = "Current Stage As New Model"
        Me.ToolRedoNew.DropDownItems.Add(Me.ToolStripSeparator22)
        Me.ToolRedoNew.DropDownItems.Add(Me.SetStageToDateMinedToolStripMenuItem)
        Me.SetStageToDateMinedToolStripMenuItem.Name = "SetStageToDateMinedToolStripMenuItem"
        Me.SetStageToDateMinedToolStripMenuItem.Text = "Set Stage To Date Mined"
        Me.SimStrip.Items.Add(Me.ToolBlock)
        Me.ToolBlock.Name = "ToolBlock"
        Me.ToolBlock.Text = "Block"
        Me.ToolBlock.DropDownItems.Add(Me.OpenEULAToolStripMenuItem)
        Me.OpenEULAToolStripMenuItem.Name = "OpenEULAToolStripMenuItem"
        Me.OpenEULAToolStripMenuItem.Text = "Open EULA"
        Me.ToolBlock.DropDownItems.Add(Me.CarbonTrackerStripMenuItem)
        Me.CarbonTrackerStripMenuItem.Name = "CarbonTrackerStripMenuItem"
        Me.CarbonTrackerStripMenuItem.Text = "Carbon Tracker Strip"
        Me.ToolBlock.DropDownItems.Add(Me.CopyHighRes4KToolStripMenuItem)
        Me.CopyHighRes4KToolStripMenuItem.Name = "CopyHighRes4KToolStripMenuItem"
        Me.CopyHighRes4KToolStripMenuItem.Text = "Copy High Res4 K"
        Me.ToolBlock.DropDownItems.Add(Me.CopyHighRes6KToolStripMenuItem)
        Me.CopyHighRes6KToolStripMenuItem.Name = "CopyHighRes6KToolStripMenuItem"
        Me.CopyHighRes6KToolStripMenuItem.Text = "Copy High Res6 K"
        Me.ToolBlock.DropDownItems.Add(Me.CopyHighRes8KToolStripMenuItem)
        Me.CopyHighRes8KToolStripMenuItem.Name = "CopyHighRes8KToolStripMenuItem"
        Me.CopyHighRes8KToolStripMenuItem.Text = "Copy High Res8 K"
        Me.ToolBlock.DropDownItems.Add(Me.CopyHighRes10KToolStripMenuItem)
        Me.CopyHighRes10KToolStripMenuItem.Name = "CopyHighRes10KToolStripMenuItem"
        Me.CopyHighRes10KToolStripMenuItem.Text = "Copy High Res10 K"
        Me.ToolBlock.DropDownItems.Add(Me.CopyHighRes12KToolStripMenuItem)
        Me.CopyHighRes12KToolStripMenuItem.Name = "CopyHighRes12KToolStripMenuItem"
        Me.CopyHighRes12KToolStripMenuItem.Text = "Copy High Res12 K"
        Me.ToolBlock.DropDownItems.Add(Me.CopyHighRes14KToolStripMenuItem)
        Me.CopyHighRes14KToolStripMenuItem.Name = "CopyHighRes14KToolStripMenuItem"
        Me.CopyHighRes14KToolStripMenuItem.Text = "Copy High Res14 K"
        Me.ToolBlock.DropDownItems.Add(Me.CopyHighRes16KToolStripMenuItem)
        Me.CopyHighRes16KToolStripMenuItem.Name = "CopyHighRes16KToolStripMenuItem"
        Me.CopyHighRes16KToolStripMenuItem.Text = "Copy High Res16 K"
        Me.ToolBlock.DropDownItems.Add(Me.RestoreClearedSelectionToolStripMenuItem)
        Me.RestoreClearedSelectionToolStripMenuItem.Name = "RestoreClearedSelectionToolStripMenuItem"
        Me.RestoreClearedSelectionToolStripMenuItem.Text = "Restore Cleared Selection"
        Me.ToolBlock.DropDownItems.Add(Me.RestoreClearedEditToolStripMenuItem)
        Me.RestoreClearedEditToolStripMenuItem.Name = "RestoreClearedEditToolStripMenuItem"
        Me.RestoreClearedEditToolStripMenuItem.Text = "Restore Cleared Edit"
        Me.ToolBlock.DropDownItems.Add(Me.TracksToolStripMenuItem)
        Me.TracksToolStripMenuItem.Name = "TracksToolStripMenuItem"
        Me.TracksToolStripMenuItem.Text = "Tracks"
        Me.ToolBlock.DropDownItems.Add(Me.btnAddNewActivityTrack)
        Me.btnAddNewActivityTrack.Name = "btnAddNewActivityTrack"
        Me.btnAddNewActivityTrack.Text = "Add New Activity Track"
        Me.ToolBlock.DropDownItems.Add(Me.CreateActivityTrackToolStripMenuItem)
        Me.CreateActivityTrackToolStripMenuItem.Name = "CreateActivityTrackToolStripMenuItem"
        Me.CreateActivityTrackToolStripMenuItem.Text = "Create Activity Track"
        Me.ToolBlock.DropDownItems.Add(Me.menuPrevStage)
        Me.menuPrevStage.Name = "menuPrevStage"
        Me.menuPrevStage.Text = "Prev Stage"
        Me.ToolBlock.DropDownItems.Add(Me.menuNextStage)
        Me.menuNextStage.Name = "menuNextStage"
        Me.menuNextStage.Text = "Next Stage"
        Me.ToolBlock.DropDownItems.Add(Me.btnMeasureFollowAirflow)
        Me.btnMeasureFollowAirflow.Name = "btnMeasureFollowAirflow"
        Me.btnMeasureFollowAirflow.Text = "Measure Follow Airflow"
        Me.ToolBlock.DropDownItems.Add(Me.ReduceProfilePresetsToolStripMenuItem)
        Me.ReduceProfilePresetsToolStripMenuItem.Name = "ReduceProfilePresetsToolStripMenuItem"
        Me.ReduceProfilePresetsToolStripMenuItem.Text = "Reduce Profile Presets"
        Me.ToolBlock.DropDownItems.Add(Me.ToolStripSeparator29)
        Me.ToolBlock.DropDownItems.Add(Me.ToolStripSeparator30)
        Me.ToolBlock.DropDownItems.Add(Me.mainMenuSectionElevation)
        Me.mainMenuSectionElevation.Name = "mainMenuSectionElevation"
        Me.mainMenuSectionElevation.Text = "Section Elevation"
        Me.ToolBlock.DropDownItems.Add(Me.mainMenuUseRoughness)
        Me.mainMenuUseRoughness.Name = "mainMenuUseRoughness"
        Me.mainMenuUseRoughness.Text = "Use Roughness"
        Me.ToolBlock.DropDownItems.Add(Me.MultiGoalseekToolStripMenuItem)
        Me.MultiGoalseekToolStripMenuItem.Name = "MultiGoalseekToolStripMenuItem"
        Me.MultiGoalseekToolStripMenuItem.Text = "Multi Goalseek"
        Me.MainMenu.Items.Add(Me.menuNote)
        Me.menuNote.Name = "menuNote"
        Me.menuNote.Text = "Note"
        Me.menuNote.DropDownItems.Add(Me.OpenVentsimNOTEToolStripMenuItem)
        Me.OpenVentsimNOTEToolStripMenuItem.Name = "OpenVentsimNOTEToolStripMenuItem"
        Me.OpenVentsimNOTEToolStripMenuItem.Text = "Open Ventsim NOTE"
        Me.menuNote.DropDownItems.Add(Me.MapStationsToolStripMenuItem)
        Me.MapStationsToolStripMenuItem.Name = "MapStationsToolStripMenuItem"
        Me.MapStationsToolStripMenuItem.Text = "Map Stations"
        Me.menuNote.DropDownItems.Add(Me.MapLatestRecordsToolStripMenuItem)
        Me.MapLatestRecordsToolStripMenuItem.Name = "MapLatestRecordsToolStripMenuItem"
        Me.MapLatestRecordsToolStripMenuItem.Text = "Map Latest Records"
        Me.menuNote.DropDownItems.Add(Me.ClearStationsToolStripMenuItem1)
        Me.ClearStationsToolStripMenuItem1.Name = "ClearStationsToolStripMenuItem1"
        Me.ClearStationsToolStripMenuItem1.Text = "Clear Stations"
        Me.menuNote.DropDownItems.Add(Me.MapToModelToolStripMenuItem)
        Me.MapToModelToolStripMenuItem.Name = "MapToModelToolStripMenuItem"
        Me.MapToModelToolStripMenuItem.Text = "Map To Model"
        Me.menuNote.DropDownItems.Add(Me.ConstructGridToolStripMenuItem)
        Me.ConstructGridToolStripMenuItem.Name = "ConstructGridToolStripMenuItem"
        Me.ConstructGridToolStripMenuItem.Text = "Construct Grid"
        Me.menuNote.DropDownItems.Add(Me.VAMStripMenuItem)
        Me.VAMStripMenuItem.Name = "VAMStripMenuItem"
        Me.VAMStripMenuItem.Text = "VAM Strip"
        Me.menuNote.DropDownItems.Add(Me.ModelWithoutReferencesToolStripMenuItem)
        Me.ModelWithoutReferencesToolStripMenuItem.Name = "ModelWithoutReferencesToolStripMenuItem"
        Me.ModelWithoutReferencesToolStripMenuItem.Text = "Model Without References"
        Me.menuNote.DropDownItems.Add(Me.CurrentStageAsNewModelWithoutReferencesToolStripMenuItem)
        Me.CurrentStageAsNewModelWithoutReferencesToolStripMenuItem.Name = "CurrentStageAsNewModelWithoutReferencesToolStripMenuItem"
        Me.CurrentStageAsNewModelWithoutReferencesToolStripMenuItem.Text = "Current Stage As New Model Without References"
        Me.menuNote.DropDownItems.Add(Me.CompareNOTEDataToolStripMenuItem)
        Me.CompareNOTEDataToolStripMenuItem.Name = "CompareNOTEDataToolStripMenuItem"
        Me.CompareNOTEDataToolStripMenuItem.Text = "Compare NOTE Data"
        Me.menuNote.DropDownItems.Add(Me.ReduceProfilePresetsAggressiveToolStripMenuItem)
        Me.ReduceProfilePresetsAggressiveToolStripMenuItem.Name = "ReduceProfilePresetsAggressiveToolStripMenuItem"
        Me.ReduceProfilePresetsAggressiveToolStripMenuItem.Text = "Reduce Profile Presets Aggressive"
        Me.menuWindow.DropDownItems.Add(Me.SideBySidezOrderSimulationMenuItem)
        Me.SideBySidezOrderSimulationMenuItem.Name = "SideBySidezOrderSimulationMenuItem"
        Me.SideBySidezOrderSimulationMenuItem.Text = "Side By Sidez Order Simulation"
        Me.menuWindow.DropDownItems.Add(Me.fourPanelTileMenuItem)
        Me.fourPanelTileMenuItem.Name = "fourPanelTileMenuItem"
        Me.fourPanelTileMenuItem.Text = "four Panel Tile"
        Me.menuWindow.DropDownItems.Add(Me.sideBySideZOrderSimMenuItem)
        Me.sideBySideZOrderSimMenuItem.Name = "sideBySideZOrderSimMenuItem"
        Me.sideBySideZOrderSimMenuItem.Text = "side By Side Z Order Sim"
        Me.menuWindow.DropDownItems.Add(Me.nextGenModelingMenuItem)
        Me.nextGenModelingMenuItem.Name = "nextGenModelingMenuItem"
        Me.nextGenModelingMenuItem.Text = "next Gen Modeling"
        Me.ToolSimDyna.DropDown = Me.mnuDynaOptions
        Me.ToolSimFire.DropDown = Me.mnuFireOptions
        Me.toolStripLocked.DropDown = Me.ContextMenuLock
        Me.buttonPlay.DropDown = Me.ToolPlayOptionsMenu
        Me.ToolAdd2.DropDown = Me.ToolAddOptionMenu
        Me.ToolDelete.DropDown = Me.ToolDeleteOptionsMenu
        Me.ToolMove.DropDown = Me.ToolMoveOptions
        Me.ToolSimContaminant.DropDown = Me.ToolContamOptionMenu
        Me.ToolVideo.DropDown = Me.ToolVideoOptions
        Me.btnMeasureItems.DropDown = Me.mnuMeasureItems
        Me.ToolsimAir.DropDown = Me.mnuAirSimOptions
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimStrip.Name = "SimStrip"
        Me.SimStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStrip.Name = "StatusStrip"
        Me.pnlDock.Name = "pnlDock"
        Me.pnlDock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.pnlDock)
        Me.Controls.Add(Me.SimStrip)
        Me.Controls.Add(Me.MainMenu)
        Me.Controls.Add(Me.StatusStrip)
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "frmMainForm"
        Me.Text = "Ventsim"
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.SimStrip.ResumeLayout(False)
        Me.SimStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


    ''' <summary>
    ''' Every control field from here on is declared WithEvents. A Handles clause naming a field is
    ''' attached to whatever instance is assigned to it and detached from the instance it replaces.
    ''' Renaming a field means renaming every Handles clause that names it. Friend makes the
    ''' controls reachable from any code in this assembly, not only this form.
    ''' </summary>
    Friend WithEvents MainMenu As MenuStripEx
    ''' <summary>
    ''' First item added to MainMenu, so File is the leftmost menu. The top-level order follows the
    ''' Items.Add calls: File, Edit, View, Run, Sensors, Tools, Window, Help, then Note. No
    ''' MergeIndex or insert index is set, so moving a menu means moving its Add call.
    ''' </summary>
    Friend WithEvents menuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMerge As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Shares the caption Save with ToolSave, which is added later to the same File drop-down.
    ''' Handles clauses bind to fields, so the two fire separately. Code that searches by Text
    ''' cannot tell them apart; their Name values differ.
    ''' </summary>
    Friend WithEvents menuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveAs As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators here get no Name or Text. Items.Find and the string-keyed Items indexer look
    ''' items up by Name, so they cannot reach a separator; only its field can.
    ''' </summary>
    Friend WithEvents SepFile3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Two File items carry the caption Link: this one and LinkToolStripMenuItem1, with
    ''' mnuSaveNewMaster between them. Only the field and its Name tell them apart.
    ''' </summary>
    Friend WithEvents LinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveNewMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnlinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This field is a ToolStripSeparator despite its menu-item style name. Several other
    ''' ToolStripMenuItemNN fields below are separators too, so check the declared type before
    ''' treating one as a clickable item.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripMenuItem inside the File drop-down, not a toolbar button, despite the Tool
    ''' prefix. The save control on the toolbar is ToolStripSave on SimStrip.
    ''' </summary>
    Friend WithEvents ToolSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuInherit As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its Text is set to its own field name, so the File menu shows that literal string until code
    ''' replaces it.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The caption Export is also used by menuExport further down the same File drop-down, after
    ''' ToolStripSeparator2.
    ''' </summary>
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Import, Export, Export DXF and Reference form one group between ToolStripSeparator2 and
    ''' ToolStripSeparator1.
    ''' </summary>
    Friend WithEvents menuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuExportDXF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReferenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuTitleNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFileNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepFile2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuPrint As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separates Print from the six recent-file slots that follow. Because it is a field, its
    ''' Visible can be switched together with the slots when no recent entries exist.
    ''' </summary>
    Friend WithEvents mnuSepRecent As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Six fixed recent-file slots. Showing a seventh entry needs another field and another menu
    ''' item.
    ''' </summary>
    Friend WithEvents mnuRecent1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The demo entries (this one, Metal, Coal and Simple Solids) are flat File items added
    ''' straight to menuFile.DropDownItems, not a submenu. Other Examples follows after
    ''' ToolStripMenuItem32.
    ''' </summary>
    Friend WithEvents MnuLoadDemo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleSolidsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OtherExamplesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sep146 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvalFileMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Close comes directly before Exit, and Exit is the last item added to the File drop-down.
    ''' </summary>
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExit As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Second top-level menu. Its first two items keep their field names as captions.
    ''' </summary>
    Friend WithEvents menuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyAirwaysToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Clone here and CloneToolStripButton on SimStrip are separate items with separate Click
    ''' events. A handler wired to one field does not run for the other.
    ''' </summary>
    Friend WithEvents menuClone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Followed by three items (inherit connection, defaults, copied) added flat to Edit.
    ''' CheckOnClick is not set on any of them, so checking one never unchecks the others; any
    ''' one-of-four check state has to be set in code.
    ''' </summary>
    Friend WithEvents NewAirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNewInheritConnection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNewDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNewCopied As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuView As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Fit All also appears in the Window menu as FitAllToolStripMenuItem. The numeric suffix is
    ''' what separates the two fields, and their Click events are independent.
    ''' </summary>
    Friend WithEvents FitAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Quick View, Quick View Save, Clear Quick Views and Clear All sit between separators
    ''' ToolStripMenuItem8 and ToolStripMenuItem30.
    ''' </summary>
    Friend WithEvents QuickViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickViewSaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearQuickViewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NextViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToClipboardAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickStoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetEditGridCentreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAllElevationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAllLayersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' No Flow and Exclude are the last two View items and follow separator ToolStripMenuItem7.
    ''' </summary>
    Friend WithEvents menuNoFlow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExclude As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Run holds five simulation entries in the order flow, heat, contaminant, recirc and
    ''' financial, then Summary after SepRun1.
    ''' </summary>
    Friend WithEvents menuRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFlowSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuContaminant As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecircSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFinancialSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepRun1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its first child, SensorsToolStripMenuItem1, has the same caption, Sensors, as the menu
    ''' itself.
    ''' </summary>
    Friend WithEvents SensorsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SensorsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The caption Settings is used by eight items: this one, SettingsToolStripMenuItem1 in Tools,
    ''' 2 in mnuStages, 3, 5 and 6 in ToolRunMF's drop-down, 7 in mnuHeatSimOptions and 8 in
    ''' mnuMeasureItems. Only the numbered field and its Name differ.
    ''' </summary>
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerateTestDataToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutVentLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Items run from Fans to Background in the order they are added. AirwaysToolStripMenuItem and
    ''' AirwaysToolStripMenuItem1 both read Airways, and FansToolStripMenuItem1 and
    ''' FansToolStripMenuItem2 both read Fans.
    ''' </summary>
    Friend WithEvents menuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FansToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LevelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpreadsheetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepTool1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SimplifyBindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddDuctToAirwayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The coordinate items are grouped by separators: rotate, swap and the two mirrors first;
    ''' reverse X and Y after ToolStripMenuItem54; the three scale items after ToolStripMenuItem33.
    ''' </summary>
    Friend WithEvents RotateCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwapAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MirrorXAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MirrorYAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReverseXAxisCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The field name and the caption share this spelling. A Handles clause must use the field name
    ''' exactly as it is declared.
    ''' </summary>
    Friend WithEvents ReverseYAxisCoodinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ScaleCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleAirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LengthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnfixAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirwaysToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResequenceUniqueNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveAirwayNameNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TroubleshootingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FansToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveUnneccessaryStoppingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepTool3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetNetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresetValuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mainMenuSetNaturalVent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuSetCompFlow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Window gets four items at first. Four more (SideBySidezOrderSimulation, fourPanelTile,
    ''' sideBySideZOrderSim, nextGenModeling) are appended near the end of InitializeComponent,
    ''' after the Note menu is filled, so they display after New Window.
    ''' </summary>
    Friend WithEvents menuWindow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FitAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Created with the _components container, so it is registered there and disposed with it.
    ''' InitializeComponent makes no SetToolTip call, so no control shows a tip from it until one is
    ''' made.
    ''' </summary>
    Friend WithEvents ToolTipShow As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A ContextMenuStrip owned by _components. Near the end it becomes ToolAdd2's DropDown, so the
    ''' split button's arrow shows these items. DropDownItems reads through to DropDown.Items, so
    ''' adding through either path afterwards changes the same list.
    ''' </summary>
    Friend WithEvents ToolAddOptionMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolGradient As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFreeXYZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BuildVentDuctToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolDrawRamp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepRollback As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Convert and Convert Any follow sepRollback in ToolAdd2's list. toolBuildRollBack, which
    ''' shares the rollback wording, is added to mnuFinancialOptions instead.
    ''' </summary>
    Friend WithEvents ToolConvert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConvertAny As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Becomes ToolDelete's DropDown. It has four items and no separators, the two airway items
    ''' first and then the two reference items.
    ''' </summary>
    Friend WithEvents ToolDeleteOptionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolDeleteAirway As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteAirOutside As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteRefOutside As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' No Dock is set here, so StatusStrip keeps its default bottom docking. It is added to
    ''' Controls last, and the layout engine docks later-added controls first, so it takes the
    ''' bottom edge before pnlDock fills what is left.
    ''' </summary>
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents statusElevation As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusLevel As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Status labels display in the order they are added, not by number: PL1, PL2, PL0, PL3, PL4.
    ''' </summary>
    Friend WithEvents PL1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL4 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Every status label starts with empty Text. After LblStatusSimType, the strip later receives
    ''' SimStatus2, statusAirwayCount, statusRoomCount and statusDoorCount in that order, each to
    ''' the right of the last.
    ''' </summary>
    Friend WithEvents statusBarLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblStatOther As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblStatusSimType As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Becomes ToolSimContaminant's DropDown. The radon and dust contaminant items (mnuContamRadon,
    ''' mnuContamDust) are added to mnuFinancialOptions, so they do not appear in this list.
    ''' </summary>
    Friend WithEvents ToolContamOptionMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuContamSpread As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamReverse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamSource As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamDPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamGas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearContaminantsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Created without the _components container, unlike the tooltip and context menus, so that
    ''' container does not dispose it. Its Document is left unset here.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' Becomes buttonPlay's DropDown. It has four items with no separator before STOP.
    ''' </summary>
    Friend WithEvents ToolPlayOptionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents X1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STOPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Also created outside the container. PageSetupDialog.ShowDialog throws ArgumentException when
    ''' PageSettings, PrinterSettings and Document are all unset, and InitializeComponent sets none
    ''' of them.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' Becomes ToolMove's DropDown. Only the Z rotation is here. ToolMoveReferenceRotateX and
    ''' RotateY are added to ToolRedoNew's drop-down, and ToolMoveReferenceScale to mnuStages.
    ''' </summary>
    Friend WithEvents ToolMoveOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolMoveAirways As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolMoveReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMoveReferenceRotateZ As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Becomes toolStripLocked's DropDown. Separator ToolStripMenuItem5 divides the target,
    ''' transparency and references items from Vertical and Intercept.
    ''' </summary>
    Friend WithEvents ContextMenuLock As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuLockTarget As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSelectTransparency As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuVertical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuIntercept As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Becomes ToolSimDyna's DropDown. Its Add calls are interleaved with StatusStrip adds for
    ''' SimStatus2 and statusAirwayCount, but each call names its own parent, so neither list is
    ''' affected. The list ends with two adjacent separators, ToolStripMenuItem26 and 28.
    ''' </summary>
    Friend WithEvents mnuDynaOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DynamicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyHiResToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaSmokeRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaGasRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaHeatRun As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Declared among the dynamic-option items but added to StatusStrip, directly after
    ''' LblStatusSimType.
    ''' </summary>
    Friend WithEvents SimStatus2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ArrangeTiledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutoArrangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents statusAirwayCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Becomes ToolSimFire's DropDown. The list ends with mnuDynaDPM, two adjacent separators
    ''' (ToolStripMenuItem17 and 18) and then MenuSimFire.
    ''' </summary>
    Friend WithEvents mnuFireOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuVentFireRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVentFireMultiSimRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuVentFireOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListEvents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResetEvents3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Sits in mnuFireOptions despite its Dyna prefix. The other dyna run items are elsewhere:
    ''' smoke, gas and heat in mnuDynaOptions, radon in mnuFinancialOptions, and dust in
    ''' mnuMeasureItems.
    ''' </summary>
    Friend WithEvents mnuDynaDPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSimFire As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Holds the quick, selection and global financial items, followed by the multi-dyna entries
    ''' for air, contaminant, DPM, gas and heat, and later radon. The multi-dyna dust item is in
    ''' mnuMeasureItems and the explosive one is under ToolButtonPerspective.
    ''' </summary>
    Friend WithEvents mnuFinancialOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuFinancialQuick As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFinancialSelection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFinancialGlobal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireDemoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaAir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaContam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaDPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaGas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaHeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuItemLaunchVentlog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSepVentlog As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Added to mnuFinancialOptions, not mnuFireOptions, despite the mnuVentFire prefix it shares
    ''' with the fire run items.
    ''' </summary>
    Friend WithEvents mnuVentFireExplosion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmoothEventDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContamRadon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaRadonRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaRadon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVector As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolBuildRollBack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamDust As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These checkable split buttons come from VentsimUI, not Windows Forms. Their check behaviour
    ''' is defined by that type, not by ToolStripSplitButton.
    ''' </summary>
    Friend WithEvents ToolSimDyna As VentsimUI.ToolStripSplitButtonCheckable
    ''' <summary>
    ''' Like ToolSimDyna, its arrow opens a ContextMenuStrip (mnuFireOptions) assigned through
    ''' DropDown rather than items of its own.
    ''' </summary>
    Friend WithEvents ToolSimFire As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents toolStripLocked As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents buttonPlay As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolAdd2 As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolDelete As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolMove As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolSimContaminant As VentsimUI.ToolStripSplitButtonCheckable
    ''' <summary>
    ''' SimStrip shows items in the order their Items.Add calls run, and those calls are spread
    ''' through InitializeComponent. The eight split buttons from ToolSimDyna to ToolSimContaminant
    ''' come first, so ToolNew is the ninth item.
    ''' </summary>
    Friend WithEvents ToolNew As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Its caption is its own field name, and no image is set in InitializeComponent, so the
    ''' toolbar shows that text.
    ''' </summary>
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloneToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ApplyToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Placed right after ApplyToolStripButton and directly before ToolStripSeparator3, so two
    ''' separators stand together there. The undo and redo buttons are added to SimStrip much later,
    ''' after ToolButtonPerspective.
    ''' </summary>
    Friend WithEvents ToolStripSeparatorBeforeUndoRedoTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolNewWindow As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Added right after ToolNewWindow. btnMeasureItems joins SimStrip much later, after
    ''' toolStageLock.
    ''' </summary>
    Friend WithEvents ToolStripSeparatorAfterMeasureTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolView2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolReverse As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolInsert As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Unlike the split buttons that receive a ContextMenuStrip, this one fills its own
    ''' DropDownItems. Its Clear Contaminants item is a different field from
    ''' ClearContaminantsToolStripMenuItem1 in ToolContamOptionMenu, although the captions match.
    ''' </summary>
    Friend WithEvents ToolSmoke2 As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolSmoker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolSmokeFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFreshFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearContaminantsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolMonitor As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparatorBeforeFinancialSimTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolSimRecirc As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Docked Top, like MainMenu, and added to Controls before MainMenu. The later-added MainMenu
    ''' docks first and takes the top edge, so this strip sits just below the menu bar. Reversing
    ''' the two Add calls would swap their positions.
    ''' </summary>
    Friend WithEvents SimStrip As VentsimUI.ToolStripEx
    ''' <summary>
    ''' Fills its own DropDownItems. Adds to it are spread out, some after ToolFan and ToolText join
    ''' SimStrip. The list order follows the calls: accuracy and speed, messenger, background,
    ''' tablet, stations, calculators, flight path, then Section Level and Section Fence last.
    ''' </summary>
    Friend WithEvents TooSimFinancial As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents SimulationAccuracyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomSimulation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Fast, Balanced and Slow are plain items without CheckOnClick. Any one-of-three check mark
    ''' has to be set and cleared by their handlers.
    ''' </summary>
    Friend WithEvents FastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalancedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MessengerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTabletModeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Added to SimStrip in the middle of TooSimFinancial's item adds. Each Add names its own
    ''' parent, so this has no effect on either list.
    ''' </summary>
    Friend WithEvents ToolFan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ShowStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiningCostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The flight items sit near the end of TooSimFinancial's list, split by separators 34, 27 and
    ''' 38: path and activate, then clear and save, then playback and loop, then Flight.
    ''' </summary>
    Friend WithEvents FlightPathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlightPathActivate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearPathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavePathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlaybackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlightLoopMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FlightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolText As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A separator added straight to SimStrip after ToolText, despite its menu-item style name.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The captions Section Level and Section Fence are shared with toolSectionLevel and
    ''' toolSectionFence under ToolShowAll. The two pairs are separate items with separate events,
    ''' so any check state meant to show on both has to be copied in code.
    ''' </summary>
    Friend WithEvents mainMenuSectionLevel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuSectionFence As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Fills its own drop-down. SetLockOffsetToolStripMenuItem is added last, after tooJacobian and
    ''' separator ToolStripMenuItem46 have been put on SimStrip.
    ''' </summary>
    Friend WithEvents ToolShowAll As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents toolShowAllBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolSectionLevel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolSectionFence As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tooJacobian As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetLockOffsetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its arrow opens ToolVideoOptions through DropDown. That menu holds the live and time-lapse
    ''' items, a separator, then the folder, settings and screen-capture items, and two further
    ''' settings and clear-sources entries.
    ''' </summary>
    Friend WithEvents ToolVideo As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolVideoOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuVidLive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVidTimeLapse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuOpenVidFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVidSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVidScreenCapture As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiFluxSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearSourcesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A context menu with rename, copy-to-shared or copy-to-unique, delete, reorder, settings and
    ''' add-new items, followed by texture, reference-scale and rollback items after separators.
    ''' </summary>
    Friend WithEvents mnuStages As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RenameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyToSharedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToUniqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveOrderUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveOrderDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextureMoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextureScaleRotateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Named like the move-option items but added to mnuStages, after
    ''' TextureScaleRotateToolStripMenuItem.
    ''' </summary>
    Friend WithEvents ToolMoveReferenceScale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearRollbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoalMineTexturedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Holds the longest item list on SimStrip. It is filled in one long run of DropDownItems.Add
    ''' calls, plus five more items (FreeSplit2, Free2, FreeSplitHighlight, Increase, Decrease)
    ''' added after ToolStripButton3 and two separators join SimStrip.
    ''' </summary>
    Friend WithEvents ToolRunMF As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ImportMultiFluxCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMFCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateMultiFluxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestVentsimActivationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateWithMultiFluxLicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' ResetSettingsToolStripMenuItem and ResetSettingsToolStripMenuItem1 are both captioned Reset
    ''' Settings and both sit in ToolRunMF's drop-down, with separators between them.
    ''' </summary>
    Friend WithEvents ResetSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportResultFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripMenuItem57 and ToolStripMenuItem60 are adjacent separators in ToolRunMF's list, as
    ''' are ToolStripMenuItem64 and ToolStripMenuItem73 further down.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem57 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem60 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetIconPositionResistanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetIconPositionsAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem61 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MergeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MergeAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCamera As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewCSVFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem65 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetSettingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Quick, Balanced and Detailed are plain items followed by separator ToolStripMenuItem67 and
    ''' Custom. CheckOnClick is not set, so handlers must keep any single-choice check mark.
    ''' </summary>
    Friend WithEvents menuDynaQuick As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuDynaBalanced As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuDynaDetailed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuDynaCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDynaSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem69 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThermodynamicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContaminantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DynamicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DPMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExplosiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecirculationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnvironmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateSurfaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The numbers in these three captions come from the field names. No Tag is set on them, so a
    ''' handler has to map each field to the value it stands for.
    ''' </summary>
    Friend WithEvents SmallGaps001ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediumGaps01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LargeGaps1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StaticScriptToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DynamicScriptToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThermoFlywheelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolLicenseShort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuditToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem64 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem73 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlaceRefugeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Shares the caption Free Split with FreeSplitToolStripMenuItem2. That item's Add call runs
    ''' after some SimStrip adds, but it is the next entry in this drop-down, so the two appear one
    ''' above the other.
    ''' </summary>
    Friend WithEvents FreeSplitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparatorBeforeStandardSimTool As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A separator added to SimStrip right after ToolStripSeparatorBeforeStandardSimTool, so two
    ''' separators stand side by side on the toolbar.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem74 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FreeSplitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Free2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeSplitHighlightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecreaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Fills its own DropDownItems with contaminant kinds, Lock and Unlock, then six groups of
    ''' items named by default, split by separators. Its list is separate from mnuHeatSimOptions,
    ''' which holds the standard and flywheel items.
    ''' </summary>
    Friend WithEvents ToolsimHeat As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ContaminantToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DustToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DPMToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadonToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These ToolsimHeat items keep their field names as captions and are grouped as 76 and 79; 80
    ''' and 81; 82 and 83; 84, 85 and 86; 87 and 88; and 89, with a separator between groups.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem76 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem81 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem82 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem83 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem84 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem85 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem87 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem89 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Only Name is set. The combo starts with no items and no Text, and keeps the default DropDown
    ''' style, which lets the user type into it until code changes DropDownStyle.
    ''' </summary>
    Friend WithEvents cmbStage As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' Has three items, with ToolStripMenuItem90 between Hide and Show All. Its last item keeps its
    ''' field name as its caption.
    ''' </summary>
    Friend WithEvents mnuToolHideShow As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Added directly after cmbStage, so it sits next to the stage combo on SimStrip, just before
    ''' btnMeasureItems.
    ''' </summary>
    Friend WithEvents toolStageLock As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Holds Standard, Daily Flywheel, settings, environment, heat and Flywheel Daily. Daily
    ''' Flywheel and Flywheel Daily are separate items with separate events.
    ''' </summary>
    Friend WithEvents mnuHeatSimOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StandardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem77 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DailyFlywheelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvironmentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlywheelDailyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its arrow opens mnuMeasureItems, assigned as its DropDown near the end. That menu holds the
    ''' measure modes along with backup, file, message and dyna-dust items, and it ends with two
    ''' separators, ToolStripSeparatorBeforeMeasureTool and ToolStripSeparatorBeforeHVACTool.
    ''' </summary>
    Friend WithEvents btnMeasureItems As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents mnuMeasureItems As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Despite the btn prefix these are ToolStripMenuItems inside mnuMeasureItems. btnMeasureHoriz,
    ''' Routes, Refuge and Duct are added further down that menu, and btnMeasureFollowAirflow goes
    ''' under ToolBlock.
    ''' </summary>
    Friend WithEvents btnMeasureDirect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureShort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureResist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureFree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem95 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GraphToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The caption TEST is also used by TESTToolStripMenuItem1 in the Help menu.
    ''' </summary>
    Friend WithEvents TESTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Autosave1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureHoriz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecoveryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoBackupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem93 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackupFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TriggerBackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem94 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TestmfireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OneDriveToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These Open, Save and Save As items are distinct from menuOpen, menuSave and menuSaveAs in
    ''' File. Each field has its own events.
    ''' </summary>
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExplorerIntegrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDynaDust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaDust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparatorBeforeDyanmicSim As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Visible is not set on these three items here, so they show by default once the menu opens.
    ''' </summary>
    Friend WithEvents toolNewMessageAvailable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolMenuUpdateAvailable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolMaintenanceLabel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureRoutes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchematicTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnMeasureRefuge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureDuct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PQCalTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A DockPanel Suite host control that sits alongside the menus, toolbars and status bar
    ''' declared above.
    ''' </summary>
    Friend WithEvents pnlDock As WeifenLuo.WinFormsUI.Docking.DockPanel
    ''' <summary>
    ''' Added to mnuMeasureItems, not SimStrip, as the second-last item;
    ''' ToolStripSeparatorBeforeHVACTool follows it.
    ''' </summary>
    Friend WithEvents ToolStripSeparatorBeforeMeasureTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparatorBeforeHVACTool As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Joins SimStrip right after mnuMeasureItems is filled. It is followed by ToolSelect, ToolPan
    ''' and the drop-down buttons.
    ''' </summary>
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSelect As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedSelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolPan As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The drop-down buttons are added in the order 1, 3, 2, 4, 5, 6, so 3 appears to the left of
    ''' 2. Only 4 and 6 get items in InitializeComponent; the others open an empty list.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' Separate from PasteAirwaysFromClipboardIncludePresetsToolStripMenuItem, which sits in the
    ''' Help menu. Each has its own Click event.
    ''' </summary>
    Friend WithEvents PasteAirwaysFromClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrueCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocalCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstructWaterwayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton6 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SelectReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its arrow opens mnuAirSimOptions through DropDown: Gradient and Hardy Cross, then the
    ''' setting and confidence items after ToolStripSeparator20, then bends, goalseeking and
    ''' construct refuge after ToolStripSeparator6.
    ''' </summary>
    Friend WithEvents ToolsimAir As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents mnuAirSimOptions As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Shares the caption Gradient with ToolGradient in ToolAddOptionMenu. CheckOnClick is not set
    ''' here, so any choice between Gradient and Hardy Cross has to be marked by code.
    ''' </summary>
    Friend WithEvents GradientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HardyCrossToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AirSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfidenceSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvironSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfidenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AirwayBendsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoalseekingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstructRefugeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A plain drop-down button, not a split one, so a click anywhere on it opens the list. Its
    ''' first item is separator ToolStripSeparator26, and Saved Views comes second.
    ''' </summary>
    Friend WithEvents ToolButtonPerspective As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSavedViews As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnualFlywheelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExplosivesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaExplosive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatSensitivityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RecommendFanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAirwaysAnySegmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectShortestPathMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectShortestHorizontalMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The items in this drop-down that keep their field names are added as 49, then 100 and 98, 99
    ''' and 101, 102 and 103, and 104, with separators 23, 27, 28 and 4 between the groups.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem98 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem99 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem101 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem102 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem104 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RunResistanceSensitivityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunHeatSensitivityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompareDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem97 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveModelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Added to StatusStrip after ToolButtonPerspective's items, so the room and door counts are
    ''' the last two status labels.
    ''' </summary>
    Friend WithEvents statusRoomCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusDoorCount As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Added to MainMenu after Window and before Note. Besides the help, manual and update items,
    ''' it holds the room, door, conveyor, overpass, goaf and multiplier items in the order they are
    ''' added.
    ''' </summary>
    Friend WithEvents menuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VentsimSupportForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MibeviaToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VODAssessmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FanSelectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WelcomeScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DisplayManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadSpanishManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadMessagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SystemInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectXInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sep144 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuLicenseManager2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscapeRoutesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mibevia2018ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectRoomsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectDoorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Help items that keep their field names as captions are 105, 106, 107, 144, 145 and 25,
    ''' spread through the list.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem105 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveFireEventsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearFireMonitorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem106 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem107 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PasteAirwaysFromClipboardIncludePresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem144 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem145 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestSensorWarningEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlarmMonitorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TESTToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolFree, ToolContinuous and the ToolConstruct items are ToolStripMenuItems in the Help
    ''' drop-down, not toolbar buttons, despite the Tool prefix.
    ''' </summary>
    Friend WithEvents ToolFree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolContinuous As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructRoomFreeForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructRoomOrthogonal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructRoomSemiOrthogonal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructRoomRectangular As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolConstructDoor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolOpenCloseDoor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DemoDataGeneratorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FitAirwayToDXFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertFloorLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunQCalibrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Apply and Clear sit between ToolStripSeparator44 and ToolStripSeparator45. Permanently Apply
    ''' comes after the second separator.
    ''' </summary>
    Friend WithEvents ApplyMultipliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearMultipliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PermanentlyApplyMultipliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModelExplorerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnualFlywheelResultsTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculateDistanceToRefugeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculateDistanceToSurfaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LegendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuSetDryAirGas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimulationSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectIrregularToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullAirwayInsideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartOfAirwayInsideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorEscapeRouteDistanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ConstructConveyorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstructOverpassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolOverpassSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlywheelAnnualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSecurity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectShortestDuctMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCavingBlastSimulation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGoafGasSimulation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructGoaf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuctCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Gets no DropDown assignment and no DropDownItems in InitializeComponent. The ten undo
    ''' entries are added to ToolRedoNew's drop-down, ahead of the ten redo entries.
    ''' </summary>
    Friend WithEvents ToolUndoNew As VentsimUI.ToolStripSplitButtonCheckable
    ''' <summary>
    ''' Its drop-down holds UndoMenuItem01 to 10, RedoMenuItem01 to 10, then ToolStripSeparator18
    ''' and twenty-one more items with two separators, ending with SetStageToDateMined.
    ''' </summary>
    Friend WithEvents ToolRedoNew As VentsimUI.ToolStripSplitButtonCheckable
    ''' <summary>
    ''' Plain buttons added right after the two split buttons, so SimStrip shows ToolUndoNew,
    ''' ToolRedoNew, ToolUndo and ToolRedo in that order, with ToolBlock after them.
    ''' </summary>
    Friend WithEvents ToolUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolRedo As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Ten fixed undo entries. A history deeper than ten cannot be listed through these items
    ''' without adding more fields.
    ''' </summary>
    Friend WithEvents UndoMenuItem01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem08 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Ten fixed redo entries, matching the ten undo entries above.
    ''' </summary>
    Friend WithEvents RedoMenuItem01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem08 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Ends the numbered undo and redo entries in ToolRedoNew's list. The items after it are not
    ''' numbered history entries.
    ''' </summary>
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewScaleManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiamondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetTextPositionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FanInteractionStallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VentSimWebinarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VentsimWebpageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvalHelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestUpdateMaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemExportMonitors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToOverpassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoAdjustAirwaySizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' X and Y rotation sit in ToolRedoNew's drop-down, while Z rotation is in ToolMoveOptions. The
    ''' three are separate fields with separate events.
    ''' </summary>
    Friend WithEvents ToolMoveReferenceRotateX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMoveReferenceRotateY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowUniqueAirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectUniqueAirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvertSelectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvertOptionAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvertOptionVisibleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentStageAsNewModelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetStageToDateMinedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Fills its own DropDownItems: license and tracker items, seven copy sizes, restore items,
    ''' activity tracks and stage navigation, then, after two adjacent separators, section
    ''' elevation, roughness and multi goalseek.
    ''' </summary>
    Friend WithEvents ToolBlock As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents OpenEULAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CarbonTrackerStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' One item per output size, 4K through 16K. A new size needs its own field and menu item.
    ''' </summary>
    Friend WithEvents CopyHighRes4KToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyHighRes6KToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyHighRes8KToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyHighRes10KToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyHighRes12KToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyHighRes14KToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyHighRes16KToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreClearedSelectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreClearedEditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TracksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAddNewActivityTrack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateActivityTrackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Prev Stage and Next Stage live in ToolBlock's drop-down. InitializeComponent does not link
    ''' them to cmbStage, so stage movement depends on their Click handlers.
    ''' </summary>
    Friend WithEvents menuPrevStage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNextStage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureFollowAirflow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReduceProfilePresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Sits in ToolBlock's drop-down despite the mainMenu prefix. mainMenuSectionLevel and
    ''' mainMenuSectionFence are in TooSimFinancial's drop-down.
    ''' </summary>
    Friend WithEvents mainMenuSectionElevation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuUseRoughness As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiGoalseekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Added to MainMenu last, so Note is the rightmost top-level menu, after Help.
    ''' </summary>
    Friend WithEvents menuNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenVentsimNOTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapLatestRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearStationsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapToModelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstructGridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VAMStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModelWithoutReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Pairs with CurrentStageAsNewModelToolStripMenuItem, which is in ToolRedoNew's drop-down
    ''' rather than here.
    ''' </summary>
    Friend WithEvents CurrentStageAsNewModelWithoutReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompareNOTEDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its non-aggressive counterpart, ReduceProfilePresetsToolStripMenuItem, is in ToolBlock's
    ''' drop-down.
    ''' </summary>
    Friend WithEvents ReduceProfilePresetsAggressiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The window-layout and modelling items that mainForm_Load checks from the saved settings.
    ''' </summary>
    Friend WithEvents SideBySidezOrderSimulationMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fourPanelTileMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' VB identifiers are case-insensitive. This field and SideBySidezOrderSimulationMenuItem stay
    ''' distinct only because their spellings differ beyond case, and a rename that left them
    ''' differing only in case would be a duplicate declaration.
    ''' </summary>
    Friend WithEvents sideBySideZOrderSimMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The last item added to the Window drop-down.
    ''' </summary>
    Friend WithEvents nextGenModelingMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region " Declarations "

    ''' <summary>
    ''' Nothing until an instance is assigned.
    ''' </summary>
    Private _propertyGridEditControl As PropertyGridEditControl

    ''' <summary>
    ''' Nothing until assigned. InitializeComponent does not create it, unlike the control fields
    ''' above.
    ''' </summary>
    Private _mainTab As MainTab

    ''' <summary>
    ''' DeserializeDockContent is the DockPanel Suite delegate that turns a persisted content string
    ''' back into a dock content instance when a saved layout is loaded. The field stays Nothing
    ''' until a callback is assigned.
    ''' </summary>
    Private _deserializeDockContent As DeserializeDockContent

    ''' <summary>
    ''' Holds the enum's zero value until assigned, so that value cannot tell "never stored" apart
    ''' from a stored state with the same value.
    ''' </summary>
    Private _dockState As DockState

    ''' <summary>
    ''' Point is a structure, so this starts as (0, 0) rather than Nothing. A restore that runs
    ''' before a location is stored would place the window at the top-left corner of the screen.
    ''' </summary>
    Private _lastLocation As Point

    ''' <summary>
    ''' Nothing until an instance is assigned. It is a separate field from
    ''' ModelExplorerFormToolWindow, which has the EditToolWindow type.
    ''' </summary>
    Private _modelExplorer As ModelExplorer

    ''' <summary>
    ''' Nothing until an array is assigned. A For Each or a Length read before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private _shortcutKeys As Keys()

    ''' <summary>
    ''' Starts at 0. A size restore that runs before a value is stored would ask for a zero width.
    ''' </summary>
    Private _savedWidth As Integer

    ''' <summary>
    ''' Starts at 0, paired with _savedWidth. Both need values before a saved size can be applied.
    ''' </summary>
    Private _savedHeight As Integer

    ''' <summary>
    ''' False until set, so code that checks it sees an unloaded form until the flag is raised.
    ''' </summary>
    Private _isLoaded As Boolean

    ''' <summary>
    ''' False until set. Once raised, code that checks it can tell a shutdown from ordinary hiding
    ''' or deactivation.
    ''' </summary>
    Private _isClosing As Boolean

    ''' <summary>
    ''' Date.MinValue until first assigned, so a time elapsed since this field is very large on
    ''' first use. For example, Now minus this value is more than 700,000 days, and any "has enough
    ''' time passed" test against it passes.
    ''' </summary>
    Private _lastUpdateTime As Date

#End Region

End Class
