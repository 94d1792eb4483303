Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Management
Imports SlimDX.Direct3D9
Imports SlimDX
Imports CADImport

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds Nothing until code assigns a container. Components added to a
    ''' System.ComponentModel.Container are disposed together when the container is disposed. A
    ''' timer or tooltip registered in it therefore needs no separate Dispose call. A component kept
    ''' outside any container has to be disposed on its own, or it holds its resources until
    ''' finalization.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents makes each of these fields a property that rewires its Handles clauses
    ''' whenever a new instance is assigned. It also lets other classes in the assembly reach the
    ''' control. Renaming or removing a field breaks, at compile time, every Handles clause that
    ''' names it.
    ''' </summary>
    Friend WithEvents SimStrip As Ventsim.ToolStripEx
    ''' <summary>
    ''' One ToolTip instance can serve any number of controls, with each control's text registered
    ''' through SetToolTip. ToolStrip items do not go through it. They show their own ToolTipText,
    ''' and only when the strip that owns them has ShowItemToolTips set to True.
    ''' </summary>
    Friend WithEvents ToolTipShow As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A StatusStrip lays out its items in the order of its Items collection, not in the order
    ''' these fields are declared. A label whose Spring property is True takes whatever width the
    ''' other labels leave, and several such labels share that width between them.
    ''' </summary>
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' New Text on this label is drawn only when the UI thread gets to process paint messages. Text
    ''' assigned at the start of a long handler on that thread can stay invisible until the handler
    ''' returns, unless the strip is refreshed or messages are pumped first.
    ''' </summary>
    Friend WithEvents LblSimStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MainMenu As Ventsim.MenuStripEx
    ''' <summary>
    ''' Field order has no effect on where menus appear. Each drop-down takes its order from its
    ''' parent's DropDownItems collection, and adding items to that collection is what builds the
    ''' menu tree. A declared item that is never added shows nowhere.
    ''' </summary>
    Friend WithEvents menuFile As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' An item's ShortcutKeys raise its Click even while its menu is closed, but only if the item
    ''' is enabled and the strip's form is the active window. Disabling an item therefore blocks
    ''' both the click and the shortcut.
    ''' </summary>
    Friend WithEvents menuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMerge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepFile1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveSpecial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuTitleNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFileNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepFile2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuPrintSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuPrint As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A separator takes no clicks and holds no state. Setting its Visible to False removes the
    ''' line it draws. A separator left visible beside a hidden group of items still draws its line,
    ''' so hiding a group can leave a stray divider.
    ''' </summary>
    Friend WithEvents mnuSepRecent As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuEdit As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite the shared naming pattern, ToolStripMenuItem1 and ToolStripMenuItem2 are menu items,
    ''' while each field named ToolStripMenuItem with a number from 3 to 37 is a ToolStripSeparator.
    ''' Go by the declared type: DirectCast of a separator to ToolStripMenuItem throws
    ''' InvalidCastException, and a separator has no Checked or DropDownItems.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuWindow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHelp As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip raises Opening before it is shown, and setting e.Cancel to True there
    ''' keeps it closed. Items can be enabled, hidden or checked in that handler, and the menu then
    ''' opens with those settings.
    ''' </summary>
    Friend WithEvents MenuShort As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShortView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShortFitAll As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' An item that has DropDownItems still raises its own Click when pressed, as well as opening
    ''' its submenu. A Click handler on a parent item such as this one can therefore run when the
    ''' user only meant to reach one of its children.
    ''' </summary>
    Friend WithEvents AnimateFlowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These context-menu animation items parallel X1, X5, X10 and STOP in ToolPlayOptionsMenu. The
    ''' two sets are separate objects, so an entry added to one set does not appear in the other.
    ''' </summary>
    Friend WithEvents shortAnimate_Stop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents shortAnimate_01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents shortAnimate_05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents shortAnimate_10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortFly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents shortLevelSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortAllLevels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShortSelect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortMove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortCopyMain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShortSolid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortNodes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortIcons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortPerspective As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortArrows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShortReconnect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, and the same holds for the other
    ''' form timers here. Their handlers may touch controls directly, but a slow handler stalls
    ''' painting and input. A new tick never starts while a handler is still running unless that
    ''' handler pumps messages.
    ''' </summary>
    Friend WithEvents TimerAutoSim As System.Windows.Forms.Timer
    ''' <summary>
    ''' Focus on a Button succeeds only when CanFocus is True, which needs the button and all of its
    ''' parents to be visible and enabled. Otherwise Focus returns False and leaves focus where it
    ''' was, without raising an error.
    ''' </summary>
    Friend WithEvents focusButton As System.Windows.Forms.Button
    Friend WithEvents BackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortReverse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuClone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The find items under this menu have counterparts without the m prefix under the ToolFind
    ''' drop-down. An item appears only where it is declared, so a new search needs an item in both
    ''' lists to show in both.
    ''' </summary>
    Friend WithEvents mfindError As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortPasteAT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindNextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFlowSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuContaminant As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecircSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepRun1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShortZoomOut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FansToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LevelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpreadsheetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepTool1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AirwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LengthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnfixAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirwaysToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResequenceNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TroubleshootingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepTool2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Timer ticks are low-priority messages that coalesce rather than queue. An Interval of 10 ms
    ''' fires no faster than the system timer resolution, commonly about 15.6 ms. Ticks missed while
    ''' the thread is busy arrive as a single tick rather than one per elapsed period, so a count of
    ''' ticks does not measure time.
    ''' </summary>
    Friend WithEvents TimerHighlightFlash As System.Windows.Forms.Timer
    ''' <summary>
    ''' PageSetupDialog.ShowDialog throws ArgumentException unless its Document, PageSettings or
    ''' PrinterSettings is set first. A PrintDocument such as PrintDoc therefore has to be assigned
    ''' to it before it is shown.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' Showing a preview runs the assigned Document's print events through a preview controller.
    ''' BeginPrint, PrintPage and EndPrint handlers therefore run for preview as well as for
    ''' printing, once per page each time. They cannot assume that a physical printer is attached.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' When a PrintDocument is assigned to Document, choices made in this dialog are written into
    ''' that document's PrinterSettings. A printer or page range picked here therefore carries into
    ''' the document's next Print call.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Interval is an Int32 count of milliseconds and must be above zero, or setting it throws
    ''' ArgumentOutOfRangeException. A five-minute period is 5 × 60 × 1000 = 300000 ms. The largest
    ''' value, 2147483647 ms, is about 24.8 days.
    ''' </summary>
    Friend WithEvents TimerAutoSave As System.Windows.Forms.Timer
    Friend WithEvents AutosaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Only six recent-file items are declared, so the recent list shown through these fields holds
    ''' at most six entries.
    ''' </summary>
    Friend WithEvents mnuRecent1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecent6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuLoadDemo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindFanAny As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindFanStalled As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindFanNeg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindFanOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindNumberIndex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindNumberUnique As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindNameAirway As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindNameNode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindFixFlow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindFixPress As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindFixDir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mfindContam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortBlock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mFindFixL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mFindOpenEnds As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mFindReversedAir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mFindErrorAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveUnneccessaryStoppingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FansToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuInherit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpreadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SourceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinderToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFinancialSim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FitAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FitAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AnimateFlowsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TimerUpdateTextAfterRotate As System.Windows.Forms.Timer
    Friend WithEvents CopyAirwaysToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteAirwaysFromClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As ToolStripSeparator
    Friend WithEvents UnitsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents statusBarLabel As ToolStripStatusLabel
    Friend WithEvents ReloadToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Despite its Tool prefix this is a menu item, separate from the ToolStripSave button. One
    ''' handler can serve several such items only when each is named in its Handles clause or
    ''' attached with AddHandler. An item left out raises Click and nothing responds.
    ''' </summary>
    Friend WithEvents ToolSave As ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSaveTemplate As ToolStripMenuItem
    Friend WithEvents ShortSavedviews As ToolStripMenuItem
    Friend WithEvents MenuSavedViews As ToolStripMenuItem
    Friend WithEvents ShowAllElevationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuDieselSim As ToolStripMenuItem
    Friend WithEvents ShortTextData As ToolStripMenuItem
    Friend WithEvents ShortTextAName As ToolStripMenuItem
    Friend WithEvents ShortTextNName As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents ClearAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShowAllLayersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ResetNetworkToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ResequenceUniqueNumbersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menuDataValues As ToolStripMenuItem
    Friend WithEvents menuDataAirwayNames As ToolStripMenuItem
    Friend WithEvents menuNodeNames As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripSeparator
    Friend WithEvents LimitDisplayDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DisplayManualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripSeparator
    Friend WithEvents SetEditGridCentreToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripSeparator
    Friend WithEvents SystemInfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DirectXInfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VentsimWebpageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LicensingVentsimVisualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem16 As ToolStripSeparator
    Friend WithEvents EvalHelpMenuItem As ToolStripMenuItem
    Friend WithEvents EvalFileMenuItem As ToolStripMenuItem
    Friend WithEvents ShowAllToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripSeparator
    Friend WithEvents mfindNotes As ToolStripMenuItem
    Friend WithEvents DisplayAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As ToolStripSeparator
    Friend WithEvents HideAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DisplayAllToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HideAllToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem19 As ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents menuLockTarget As ToolStripMenuItem
    Friend WithEvents menuVertical As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As ToolStripSeparator
    Friend WithEvents SepTool3 As ToolStripSeparator
    Friend WithEvents PresetValuesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menuIntercept As ToolStripMenuItem
    Friend WithEvents MenuExportDXF As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As ToolStripSeparator
    Friend WithEvents CheckForUpdateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LimitDataToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' These main-menu limit items parallel ShortDataShowUnlimited, ShortDataShowLimited and the
    ''' ShortLimit items in the context menu. They are separate objects, so a Checked state meant to
    ''' show in both menus has to be set on each.
    ''' </summary>
    Friend WithEvents menuDataShowUnlimited As ToolStripMenuItem
    Friend WithEvents menuDataShowLimited As ToolStripMenuItem
    Friend WithEvents LimitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShortDataShowUnlimited As ToolStripMenuItem
    Friend WithEvents ShortDataShowLimited As ToolStripMenuItem
    Friend WithEvents menuNoFlow As ToolStripMenuItem
    Friend WithEvents UtilitiesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CoolPowerCalcToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SwapAxisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScaleCoordinatesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScaleAirwaysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As ToolStripSeparator
    Friend WithEvents mfindReverse As ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HeatToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mfindHeat As ToolStripMenuItem
    Friend WithEvents mFindHeatName As ToolStripMenuItem
    Friend WithEvents MenuLimitText As ToolStripMenuItem
    Friend WithEvents MenuLimitNodes As ToolStripMenuItem
    Friend WithEvents MenuLimitArrows As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem27 As ToolStripSeparator
    Friend WithEvents ShortLimitText As ToolStripMenuItem
    Friend WithEvents ShortLimitNodes As ToolStripMenuItem
    Friend WithEvents ShortLimitArrows As ToolStripMenuItem
    Friend WithEvents QuickHelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menuGridNames As ToolStripMenuItem
    Friend WithEvents ShortTextGrid As ToolStripMenuItem
    ''' <summary>
    ''' A status label sizes itself to its text while AutoSize is True. A long elevation or level
    ''' string widens it and can push the labels after it out of view on a narrow window.
    ''' </summary>
    Friend WithEvents statusElevation As ToolStripStatusLabel
    Friend WithEvents statusLevel As ToolStripStatusLabel
    Friend WithEvents menuTransparentFlag As ToolStripMenuItem
    Friend WithEvents mFindDuplicates As ToolStripMenuItem
    Friend WithEvents mFindLoopedDuplicates As ToolStripMenuItem
    Friend WithEvents MenuTransData As ToolStripMenuItem
    Friend WithEvents MenuTransLevels As ToolStripMenuItem
    Friend WithEvents MenuTransPrimary As ToolStripMenuItem
    Friend WithEvents MenuTransSecondary As ToolStripMenuItem
    Friend WithEvents menuTransparencyAll As ToolStripMenuItem
    Friend WithEvents menuTransparencyOff As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem28 As ToolStripSeparator
    Friend WithEvents MenuTransZeroFlow As ToolStripMenuItem
    Friend WithEvents menuSelectTransparency As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripSeparator
    Friend WithEvents NewAirwaysToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Menu items have no built-in radio grouping. Checking one of these options does not uncheck
    ''' the others, so keeping exactly one checked takes code that clears the rest.
    ''' </summary>
    Friend WithEvents MenuNewDefaults As ToolStripMenuItem
    Friend WithEvents menuNewInheritConnection As ToolStripMenuItem
    Friend WithEvents MenuNewCopied As ToolStripMenuItem
    Friend WithEvents CloneAttributesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As ToolStripSeparator
    Friend WithEvents MetalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CoalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mFindUnmeshed As ToolStripMenuItem
    ''' <summary>
    ''' Tick and mouse events both arrive as messages on the UI thread, so their handlers run one
    ''' after another rather than at the same time. A field shared with the mouse handlers can still
    ''' change between one tick and the next.
    ''' </summary>
    Friend WithEvents TimerMouseClick As Timer
    Friend WithEvents QuickViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuickStoreToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuickViewSaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearQuickViewsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As ToolStripSeparator
    Friend WithEvents NextViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PreviousViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearAllToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As ToolStripSeparator
    Friend WithEvents NewViewToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Calling Start after Stop, or setting Enabled back to True, begins a full Interval again
    ''' instead of resuming the time left. With an Interval of 300 ms, a timer stopped and restarted
    ''' on every mouse move 50 ms apart never ticks until the moves pause for a whole 300 ms.
    ''' </summary>
    Friend WithEvents ZoomTimer As Timer
    Friend WithEvents OtherExamplesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mFindSurface As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MirrorXAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MirrorYAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuReferenceLock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortReference As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveAirwayNameNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mFindMulti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReferenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As ToolStripButton
    Friend WithEvents ToolUndo As ToolStripButton
    Friend WithEvents ToolRedo As ToolStripButton
    ''' <summary>
    ''' Clicking the face of a split button raises ButtonClick, while its arrow opens DropDownItems.
    ''' A handler meant only for the face belongs on ButtonClick, and the drop-down items raise
    ''' their own Click events.
    ''' </summary>
    Friend WithEvents ToolFind As ToolStripSplitButton
    ''' <summary>
    ''' A ToolStripItem has only one owner, so adding an item that already sits in one ToolStrip to
    ''' another moves it out of the first. Reusing a single instance across the two find lists would
    ''' therefore empty one of them.
    ''' </summary>
    Friend WithEvents findNameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findNamedAirway As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findNameNode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findNumber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findIndexNumber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findUniqueNumber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FansStalledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findFanAny As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findFanStalled As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Suffixes differ between the two find lists, for example findFanNegated against mfindFanNeg,
    ''' findAirwayReversed against mFindReversedAir, and findReversal against mfindReverse. Matching
    ''' items across the lists by name alone misses some of them.
    ''' </summary>
    Friend WithEvents findFanNegated As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findFanOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findFixed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findFixedFlow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findFixedPressure As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findFixedDirection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findFixLength As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findHeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findHeatName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findErrors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findErrorAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findOpenEnds As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findAirwayReversed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findDuplicates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findLoopedDuplicates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findUnmeshed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findContam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findReversal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findSurface As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' VB identifiers ignore case, so FindMulti and a field spelled findMulti would be one name and
    ''' could not both be declared. The same holds for the mixed mfind and mFind spellings in the
    ''' main-menu list.
    ''' </summary>
    Friend WithEvents FindMulti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findNotes As ToolStripMenuItem
    ''' <summary>
    ''' Setting SelectedIndex or Text from code raises SelectedIndexChanged or TextChanged just as a
    ''' user choice does. Handlers on either combo box therefore also run during updates made by
    ''' code. An empty combo box reports SelectedIndex -1.
    ''' </summary>
    Friend WithEvents cmbDataGroup As ToolStripComboBox
    ''' <summary>
    ''' SelectedItem returns Nothing while SelectedIndex is -1. A handler on this box that reads
    ''' SelectedItem or converts it to text has to allow for Nothing.
    ''' </summary>
    Friend WithEvents cmbDataValues As ToolStripComboBox
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    ''' <summary>
    ''' ToolStrip offers no grouping for buttons. With CheckOnClick set, each of these buttons
    ''' toggles on its own, so keeping only one pressed at a time takes code that unchecks the
    ''' others.
    ''' </summary>
    Friend WithEvents ToolView As ToolStripButton
    Friend WithEvents ToolAdd2 As ToolStripButton
    Friend WithEvents ToolEdit As ToolStripButton
    Friend WithEvents ToolSelect As ToolStripButton
    Friend WithEvents ToolMove As ToolStripButton
    Friend WithEvents ToolCopy As ToolStripButton
    Friend WithEvents ToolBlock As ToolStripButton
    Friend WithEvents ToolReverse As ToolStripButton
    Friend WithEvents ToolInsert As ToolStripButton
    Friend WithEvents ToolSmoke2 As ToolStripButton
    Friend WithEvents toolStripSeparator As ToolStripSeparator
    Friend WithEvents btnShowSelect As ToolStripButton
    Friend WithEvents toolColorRange As ToolStripSplitButton
    Friend WithEvents ShowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents SetToDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents buttonPlay As ToolStripSplitButton
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    ''' <summary>
    ''' Toolbar buttons and menu items are unrelated objects. Setting Enabled or Checked on one of
    ''' these buttons leaves any menu item with a similar purpose unchanged.
    ''' </summary>
    Friend WithEvents toolSimAir As ToolStripButton
    Friend WithEvents ToolsimHeat As ToolStripButton
    Friend WithEvents ToolSimRecirc As ToolStripButton
    Friend WithEvents SimpleSolidsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSecurity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuSetCompFlow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuSetNaturalVent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FanPressureMethodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuSetPressTot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainMenuSetPressStat As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolSmoke is a drop-down button: any click opens its items, and it raises no ButtonClick.
    ''' ToolSmoke2 above is a plain button that raises Click directly. Code addressing one has no
    ''' effect on the other.
    ''' </summary>
    Friend WithEvents ToolSmoke As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolSmoker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolSmokeFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFreshFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimplifyBindToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolAddOptions As ToolStripDropDownButton
    ''' <summary>
    ''' Like any ToolStripDropDown, this menu closes when the user clicks outside it. The same item
    ''' instances are shown each time it opens, so their Checked and Enabled values persist from one
    ''' opening to the next.
    ''' </summary>
    Friend WithEvents ToolAddOptionMenu As ContextMenuStrip
    Friend WithEvents ToolFree As ToolStripMenuItem
    Friend WithEvents ToolFreeXYZ As ToolStripMenuItem
    Friend WithEvents ToolMeasure As ToolStripMenuItem
    Friend WithEvents ToolConvert As ToolStripMenuItem
    Friend WithEvents ToolDeleteOptionsMenu As ContextMenuStrip
    Friend WithEvents ToolDeleteAirway As ToolStripMenuItem
    Friend WithEvents ToolDeleteAirOutside As ToolStripMenuItem
    Friend WithEvents ToolDeleteReferences As ToolStripMenuItem
    Friend WithEvents ToolDeleteRefOutside As ToolStripMenuItem
    ''' <summary>
    ''' ToolDelete and DeleteOptionsButton are two separate items, a plain button and a drop-down
    ''' button, rather than one split button. Enabling or hiding one leaves the other as it was.
    ''' </summary>
    Friend WithEvents ToolDelete As ToolStripButton
    Friend WithEvents DeleteOptionsButton As ToolStripDropDownButton
    ''' <summary>
    ''' Being a ContextMenuStrip, this menu derives from ToolStripDropDown. It can be shown at a
    ''' point with Show, or assigned as the DropDown of a split or drop-down button.
    ''' </summary>
    Friend WithEvents ToolPlayOptionsMenu As ContextMenuStrip
    Friend WithEvents X1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents X5ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents X10ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents STOPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IconsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VMSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PresetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mFindResistancePreset As ToolStripMenuItem
    Friend WithEvents mFindFrictionPreset As ToolStripMenuItem
    Friend WithEvents mFindShockPreset As ToolStripMenuItem
    Friend WithEvents CustomToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mFindResistanceCustom As ToolStripMenuItem
    Friend WithEvents mFindFrictionCustom As ToolStripMenuItem
    Friend WithEvents mFindShockCustom As ToolStripMenuItem
    Friend WithEvents PresetToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CustomsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents findResistancePreset As ToolStripMenuItem
    Friend WithEvents findFrictionPreset As ToolStripMenuItem
    Friend WithEvents findShockPreset As ToolStripMenuItem
    Friend WithEvents findResistanceCustom As ToolStripMenuItem
    Friend WithEvents findFrictionCustom As ToolStripMenuItem
    Friend WithEvents findShockCustom As ToolStripMenuItem
    Friend WithEvents UploadSpanishManualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripDropDownSelectItems As ToolStripDropDownButton
    Friend WithEvents mFindSelection As ToolStripMenuItem
    Friend WithEvents findSelection As ToolStripMenuItem
    Friend WithEvents AddDuctToAirwayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolContinuous As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem33 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem10 As ToolStripSeparator
    Friend WithEvents BuildVentDuctToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As ToolStripSeparator
    Friend WithEvents mainMenuSetPressMixed As ToolStripMenuItem
    Friend WithEvents mFindMeshed As ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As ToolStripSeparator
    ''' <summary>
    ''' A Windows Forms timer keeps ticking while a modal dialog runs its own message loop. A Tick
    ''' handler can therefore run while a dialog opened from another handler is still on screen, and
    ''' it sees whatever state that handler left half-changed.
    ''' </summary>
    Friend WithEvents USBTimer As Timer
    Friend WithEvents menuReferenceView As ToolStripMenuItem
    Friend WithEvents DynamicSpreadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GlobalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DieselDPMToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolContamOptionMenu As ContextMenuStrip
    Friend WithEvents toolContamSpreadSub As ToolStripMenuItem
    Friend WithEvents DynamicSpreadToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AirSourceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolContamSpreadSource As ToolStripMenuItem
    Friend WithEvents DieselDPMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolSimFire As ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As ToolStripDropDownButton
    Friend WithEvents TestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RotateCoordinatesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyImageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyToClipboardAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TooSimFinancial As ToolStripSplitButton
    ''' <summary>
    ''' ToolFinSelectButton and ToolGlobalButton are menu items, not buttons, despite their names.
    ''' They raise Click as drop-down entries and have no ButtonClick of their own.
    ''' </summary>
    Friend WithEvents ToolFinSelectButton As ToolStripMenuItem
    Friend WithEvents ToolGlobalButton As ToolStripMenuItem
    ''' <summary>
    ''' A PictureBox does not dispose its old Image when a new one is assigned. Each replaced bitmap
    ''' keeps its GDI+ memory until it is disposed elsewhere or finalized.
    ''' </summary>
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LblStatOther As ToolStripStatusLabel
    Friend WithEvents PL1 As ToolStripStatusLabel
    Friend WithEvents PL2 As ToolStripStatusLabel
    Friend WithEvents PL3 As ToolStripStatusLabel
    Friend WithEvents PL4 As ToolStripStatusLabel
    Friend WithEvents PL0 As ToolStripStatusLabel
    Friend WithEvents menuExclude As ToolStripMenuItem
    Friend WithEvents MenuTransExclude As ToolStripMenuItem
    Friend WithEvents findExcluded As ToolStripMenuItem
    Friend WithEvents mFindExcluded As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As ToolStripSeparator
    Friend WithEvents ClearContaminantsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As ToolStripSeparator
    Friend WithEvents ClearContaminantsToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Setting Interval while a timer runs restarts its count from the new value. Changing the rate
    ''' mid-run therefore delays the next tick by a full new Interval.
    ''' </summary>
    Friend WithEvents TimerScreenUpdate As Timer
    Friend WithEvents ToolConvertAny As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Both flags are False when the form is constructed. Because they are Public, any class
    ''' holding a reference to the form can set or clear them.
    ''' </summary>
    Public initialLoad As Boolean
    Public loading As Boolean

    ''' <summary>
    ''' As a Const, this value is substituted at compile time wherever it is used. It does not set
    ''' currentLevel by itself.
    ''' </summary>
    Private Const defaultLevel As Integer = 9
    ''' <summary>
    ''' This Integer starts at 0 when the form is constructed, not at defaultLevel. It holds the
    ''' default only after code copies it in.
    ''' </summary>
    Private currentLevel As Integer
  
    ''' <summary>
    ''' When no installed font family matches this name, the Font constructor substitutes a default
    ''' family instead of throwing. A missing font shows only as different text width and height.
    ''' </summary>
    Private Const FontName As String = "Arial"
    ''' <summary>
    ''' Passed to a Font constructor, this Integer widens to Single and is read as points unless
    ''' another GraphicsUnit is given. At 96 DPI, 12 points is 12 × 96 / 72 = 16 pixels.
    ''' </summary>
    Private Const MaxFontSize As Integer = 12  'the largest size allowed in version 4 (v5 can be as large as 48)
    ''' <summary>
    ''' This stays Nothing until a bitmap is created. A Bitmap holds unmanaged GDI+ memory, so a
    ''' buffer replaced without Dispose keeps that memory until its finalizer runs.
    ''' </summary>
    Private backBuffer As System.Drawing.Bitmap 'for double buffering
    ''' <summary>
    ''' MouseUp goes to the control holding mouse capture. If capture is lost first, for example to
    ''' a dialog, no MouseUp arrives, and a flag cleared only in that handler stays True.
    ''' </summary>
    Private mouseIsDown As Boolean       'checks if mouse is down
    ''' <summary>
    ''' With Option Strict Off, assigning a Double or a String to this Integer compiles and converts
    ''' at run time. Under banker's rounding 2.5 becomes 2 and 3.5 becomes 4, and text that is not a
    ''' number throws InvalidCastException.
    ''' </summary>
    Private focusWindow As Integer        'current which window is in focus
    ''' <summary>
    ''' This holds 0 from construction until it is first assigned. Any reader before that point sees
    ''' 0 rather than a stored simulation type.
    ''' </summary>
    Public lastContamSimulationType As Integer    'which one did we use?

    ''' <summary>
    ''' Declared without bounds, so the field is Nothing until a ReDim or an assignment gives it
    ''' storage. Reading Length or looping with For Each before then throws NullReferenceException,
    ''' and UBound throws ArgumentNullException.
    ''' </summary>
    Private indexArray() As Integer

    ''' <summary>
    ''' A Public field raises no event when written. Code that depends on a change here has to read
    ''' the field again rather than wait to be notified.
    ''' </summary>
    Public autoSimMouseStillMoving As Boolean     'make sure flows do not change, after simulation has stopped. Also stops the timer from re-running.
    ''' <summary>
    ''' VB checks Integer arithmetic for overflow unless the project turns that off. Incrementing
    ''' past 2147483647 throws OverflowException instead of wrapping to a negative count.
    ''' </summary>
    Private zeroShiftCount As Integer ' number of zero screen shifts to fix drift for first few seconds 

    ''' <summary>
    ''' Nothing among these declarations creates this document, so it is Nothing until code assigns
    ''' one. Because it is WithEvents, Handles clauses for PrintPage and the other print events
    ''' follow whatever instance is in the field. Assigning a new PrintDocument detaches those
    ''' handlers from the old one.
    ''' </summary>
    Friend WithEvents PrintDoc As System.Drawing.Printing.PrintDocument

End Class
