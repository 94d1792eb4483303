Imports WeifenLuo.WinFormsUI.Docking
Imports VentsimUI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form
    Implements IMainForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field from here on is declared WithEvents. A Handles clause naming a field is
    ''' attached to whatever instance is assigned to it and detached from the instance it replaces.
    ''' Renaming a field means renaming every Handles clause that names it. Friend makes the
    ''' controls reachable from any code in this assembly, not only this form.
    ''' </summary>
    Friend WithEvents MainMenu As MenuStripEx
    Friend WithEvents menuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMerge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepFile3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveNewMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnlinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuInherit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuExportDXF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReferenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuTitleNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFileNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepFile2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuPrint As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents MnuLoadDemo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleSolidsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OtherExamplesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sep146 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvalFileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyAirwaysToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuClone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewAirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNewInheritConnection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNewDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNewCopied As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FitAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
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
    Friend WithEvents menuNoFlow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExclude As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFlowSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuContaminant As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecircSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFinancialSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepRun1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SensorsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SensorsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerateTestDataToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutVentLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FansToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LevelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpreadsheetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepTool1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SimplifyBindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddDuctToAirwayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RotateCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwapAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MirrorXAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MirrorYAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReverseXAxisCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents menuWindow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FitAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTipShow As System.Windows.Forms.ToolTip
    Friend WithEvents ToolAddOptionMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolGradient As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFreeXYZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BuildVentDuctToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolDrawRamp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepRollback As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolConvert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConvertAny As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteOptionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolDeleteAirway As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteAirOutside As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteRefOutside As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents statusElevation As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusLevel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusBarLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblStatOther As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblStatusSimType As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolContamOptionMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuContamSpread As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamReverse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamSource As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamDPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamGas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearContaminantsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ToolPlayOptionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents X1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STOPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents ToolMoveOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolMoveAirways As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolMoveReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMoveReferenceRotateZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuLock As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuLockTarget As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSelectTransparency As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuVertical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuIntercept As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DynamicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyHiResToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaSmokeRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaGasRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaHeatRun As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents mnuFireOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuVentFireRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVentFireMultiSimRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuVentFireOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListEvents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResetEvents3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaDPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSimFire As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ToolSimFire As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents toolStripLocked As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents buttonPlay As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolAdd2 As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolDelete As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolMove As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolSimContaminant As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloneToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ApplyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparatorBeforeUndoRedoTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolNewWindow As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparatorAfterMeasureTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolView2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolReverse As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolInsert As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents SimStrip As VentsimUI.ToolStripEx
    Friend WithEvents TooSimFinancial As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents SimulationAccuracyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomSimulation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalancedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MessengerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTabletModeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ShowStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiningCostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mainMenuSectionLevel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuSectionFence As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolShowAll As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents toolShowAllBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolSectionLevel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolSectionFence As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tooJacobian As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetLockOffsetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ToolMoveReferenceScale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearRollbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoalMineTexturedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolRunMF As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ImportMultiFluxCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMFCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateMultiFluxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestVentsimActivationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateWithMultiFluxLicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportResultFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents FreeSplitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparatorBeforeStandardSimTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem74 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FreeSplitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Free2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeSplitHighlightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecreaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsimHeat As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ContaminantToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DustToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DPMToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadonToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As System.Windows.Forms.ToolStripSeparator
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
    Friend WithEvents cmbStage As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents mnuToolHideShow As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStageLock As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuHeatSimOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StandardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem77 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DailyFlywheelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvironmentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlywheelDailyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureItems As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents mnuMeasureItems As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnMeasureDirect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureShort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureResist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureFree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem95 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GraphToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents dockPanel As WeifenLuo.WinFormsUI.Docking.DockPanel
    Friend WithEvents ToolStripSeparatorBeforeMeasureTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparatorBeforeHVACTool As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSelect As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedSelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolPan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PasteAirwaysFromClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrueCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocalCoordinatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstructWaterwayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton6 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SelectReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsimAir As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents mnuAirSimOptions As System.Windows.Forms.ContextMenuStrip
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
    Friend WithEvents statusRoomCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusDoorCount As System.Windows.Forms.ToolStripStatusLabel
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
    Friend WithEvents ToolUndoNew As VentsimUI.ToolStripSplitButtonCheckable
    Friend WithEvents ToolRedoNew As VentsimUI.ToolStripSplitButtonCheckable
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
    Friend WithEvents menuPrevStage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNextStage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureFollowAirflow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReduceProfilePresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mainMenuSectionElevation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuUseRoughness As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiGoalseekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenVentsimNOTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapLatestRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearStationsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapToModelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstructGridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VAMStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModelWithoutReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentStageAsNewModelWithoutReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompareNOTEDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReduceProfilePresetsAggressiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region " Declarations "

    ''' <summary>
    ''' Nothing until an instance is assigned.
    ''' </summary>
    Private _propertyGridEditControl As PropertyGridEditControl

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
