' Binary comparison makes string `=`, `<>` and `Like` in this file's code case-sensitive and
' ordinal, so "Abc" and "abc" differ. The file declares the controls and private state of the
' dlgPresets form: a tab control of TabPage and data grid pairs, with menus for file, edit,
' printing, image and airway actions. Many grid columns are fields too, so code can reach a column
' through its field rather than by index or name. The rest are flags, data references, arrays of
' integer pairs and lists, each at its language default until the form's code assigns it.
Option Compare Binary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class dlgPresets
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field from here on is declared WithEvents, so a method whose Handles clause
    ''' names one of these fields stays attached to whatever control the field holds, even after the
    ''' field is reassigned; each field is Nothing until set, and raising or handling events through
    ''' it before then does nothing.
    ''' </summary>
    Friend WithEvents MenuStrip1 As MenuStripEx
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Separator fields only draw a divider between the menu items around them, so removing or
    ''' moving one changes layout but not behaviour.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents CopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents SortByIndexToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip opens only when it is assigned to a control's ContextMenuStrip property
    ''' or shown explicitly; declaring it here attaches it to nothing by itself.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CreateStaticViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menuPrintSetup As ToolStripMenuItem
    Friend WithEvents MenuPrintPreview As ToolStripMenuItem
    Friend WithEvents MenuPrint As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripSeparator
    ''' <summary>
    ''' After ColorDialog1.ShowDialog returns DialogResult.OK, its Color property holds the chosen
    ''' colour; on Cancel, Color keeps its previous value.
    ''' </summary>
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents HighlightAirwaysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectAirwaysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    ''' <summary>
    ''' Each TabPage field shows on screen only while it is in tabPresets.TabPages, so hiding a page
    ''' means removing it from that collection and showing it again means re-adding it at the wanted
    ''' index.
    ''' </summary>
    Friend WithEvents tabFans As TabPage
    Friend WithEvents btnCancel As Button
    Friend WithEvents DataGridFan As DataGridView
    Friend WithEvents tabAirType As TabPage
    Friend WithEvents DataGridAirType As DataGridView
    Friend WithEvents TabLayerS As TabPage
    Friend WithEvents DataGridLayerSec As DataGridView
    Friend WithEvents tabLayerP As TabPage
    Friend WithEvents DataGridLayerPrimary As DataGridView
    Friend WithEvents TabRockType As TabPage
    Friend WithEvents DataGridRock As DataGridView
    Friend WithEvents TabHeat As TabPage
    Friend WithEvents TabShockL As TabPage
    Friend WithEvents dataGridShockL As DataGridView
    Friend WithEvents TabFriction As TabPage
    Friend WithEvents DataGridFriction As DataGridView
    Friend WithEvents TabResist As TabPage
    Friend WithEvents dataGridRes As DataGridView
    ''' <summary>
    ''' The selected index of tabPresets counts only the pages currently in its TabPages collection,
    ''' so an index saved while some pages were removed can point to a different page once they are
    ''' re-added.
    ''' </summary>
    Friend WithEvents tabPresets As TabControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents CreateImageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripSeparator
    Friend WithEvents CopyImageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabAirway As TabPage
    ''' <summary>
    ''' DataGridTunnel, DataGridFilter, DataGridVehicle and DataGridHeat are typed as DataGridViewEx
    ''' rather than DataGridView, so code that uses members only that type has must go through these
    ''' four fields.
    ''' </summary>
    Friend WithEvents DataGridTunnel As DataGridViewEx
    Friend WithEvents tabProfiles As TabPage
    Friend WithEvents dataGridProfile As DataGridView
    Friend WithEvents TabSensor As TabPage
    Friend WithEvents datagridSensor As DataGridView
    Friend WithEvents TabLeakage As TabPage
    Friend WithEvents DataGridLeakage As DataGridView
    ''' <summary>
    ''' Typed column fields let code write grid.Rows(i).Cells(clnLeakValue.Index) instead of a
    ''' literal index, so reordering the columns at design time does not break those lookups.
    ''' </summary>
    Friend WithEvents clnLeakName As DataGridViewTextBoxColumn
    Friend WithEvents clnLeakValue As DataGridViewTextBoxColumn
    Friend WithEvents TabFire As TabPage
    Friend WithEvents datagridCombust As DataGridView
    Friend WithEvents TabWetnessFraction As TabPage
    Friend WithEvents dataGridWet As DataGridView
    Friend WithEvents clnNShock As DataGridViewTextBoxColumn
    Friend WithEvents clnShockName As DataGridViewTextBoxColumn
    Friend WithEvents clnShockLValue As DataGridViewTextBoxColumn
    Friend WithEvents clnShockFactorValue As DataGridViewTextBoxColumn
    Friend WithEvents clnSComment As DataGridViewTextBoxColumn
    Friend WithEvents tabGas As TabPage
    Friend WithEvents dataGridGas As DataGridView
    Friend WithEvents colGasName As DataGridViewTextBoxColumn
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabVentFire As TabPage
    Friend WithEvents dataGridVentFire As DataGridView
    Friend WithEvents EditPresetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripSeparator
    Friend WithEvents FindAirwaysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnuCamera As ToolStripMenuItem
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents TabDuct As TabPage
    Friend WithEvents DataGridDuct As DataGridView
    Friend WithEvents TabRegulator As TabPage
    Friend WithEvents DataGridRegulator As DataGridView
    Friend WithEvents clnProfInUse As DataGridViewTextBoxColumn
    Friend WithEvents clnProfName As DataGridViewTextBoxColumn
    ''' <summary>
    ''' clnProfString is an image column despite its name, so its cells hold images, and a text
    ''' value written into one of them does not display as text.
    ''' </summary>
    Friend WithEvents clnProfString As DataGridViewImageColumn
    ''' <summary>
    ''' In a DataGridViewCheckBoxColumn an unedited cell's Value may be Nothing or DBNull rather
    ''' than False, so reading it as Boolean needs a check first.
    ''' </summary>
    Friend WithEvents clnProfDimensionType As DataGridViewCheckBoxColumn
    Friend WithEvents clnProfSmooth As DataGridViewCheckBoxColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TabDoor As TabPage
    Friend WithEvents DataGridDoor As DataGridView
    Friend WithEvents TabRoomActivity As TabPage
    Friend WithEvents DataGridRoomActivity As DataGridView
    Friend WithEvents clnRockName As DataGridViewTextBoxColumn
    Friend WithEvents clnRockInUse As DataGridViewTextBoxColumn
    Friend WithEvents clnRockConduct As DataGridViewTextBoxColumn
    Friend WithEvents clnRockSpecHeat As DataGridViewTextBoxColumn
    Friend WithEvents clnRockDiffuse As DataGridViewTextBoxColumn
    Friend WithEvents clnRockDensity As DataGridViewTextBoxColumn
    Friend WithEvents clnRockSurfaceTemp As DataGridViewTextBoxColumn
    Friend WithEvents clnRockGeothermal As DataGridViewTextBoxColumn
    Friend WithEvents clnDuctName As DataGridViewTextBoxColumn
    Friend WithEvents clnDuctThickness As DataGridViewTextBoxColumn
    Friend WithEvents clnDuctThermalConductivity As DataGridViewTextBoxColumn
    Friend WithEvents clnDuctInsulationThickness As DataGridViewTextBoxColumn
    Friend WithEvents clnDuctInsulationThermalConductivity As DataGridViewTextBoxColumn
    Friend WithEvents TabRoomFire As TabPage
    Friend WithEvents DataGridRoomFire As DataGridView
    Friend WithEvents TabDoorFire As TabPage
    Friend WithEvents DataGridDoorFire As DataGridView
    Friend WithEvents TabFilter As TabPage
    Friend WithEvents clnAirTypeCount As DataGridViewTextBoxColumn
    Friend WithEvents clnAirTypeCountRoom As DataGridViewTextBoxColumn
    Friend WithEvents clnAirTypeCountDoor As DataGridViewTextBoxColumn
    Friend WithEvents clnAirTypeName As DataGridViewTextBoxColumn
    Friend WithEvents clnAirSet As DataGridViewCheckBoxColumn
    Friend WithEvents clnAirColor As DataGridViewTextBoxColumn
    Friend WithEvents clnFlowCoeff As DataGridViewTextBoxColumn
    Friend WithEvents clnPlayerCount As DataGridViewTextBoxColumn
    Friend WithEvents clnPlayerCountRoom As DataGridViewTextBoxColumn
    Friend WithEvents clnPlayerCountDoor As DataGridViewTextBoxColumn
    Friend WithEvents clnPLayerName As DataGridViewTextBoxColumn
    Friend WithEvents clnPLayerSetting As DataGridViewCheckBoxColumn
    Friend WithEvents clnPColor As DataGridViewTextBoxColumn
    Friend WithEvents clnslayerCount As DataGridViewTextBoxColumn
    Friend WithEvents clnslayerCountRoom As DataGridViewTextBoxColumn
    Friend WithEvents clnslayerCountDoor As DataGridViewTextBoxColumn
    Friend WithEvents clnSLayerName As DataGridViewTextBoxColumn
    Friend WithEvents clnSLayerSetting As DataGridViewCheckBoxColumn
    Friend WithEvents clnSColour As DataGridViewTextBoxColumn
    Friend WithEvents clnRoomActivityCount As DataGridViewTextBoxColumn
    Friend WithEvents clnRoomActivityName As DataGridViewTextBoxColumn
    Friend WithEvents clnMetabolicRateSensible As DataGridViewTextBoxColumn
    Friend WithEvents clnMetabolicRateLatent As DataGridViewTextBoxColumn
    Friend WithEvents clnRoomFireNumber As DataGridViewTextBoxColumn
    Friend WithEvents clnRoomFireName As DataGridViewTextBoxColumn
    Friend WithEvents clnRoomFireEvents As DataGridViewTextBoxColumn
    Friend WithEvents clnDoorFireNumber As DataGridViewTextBoxColumn
    Friend WithEvents clnDoorFireName As DataGridViewTextBoxColumn
    Friend WithEvents clnDoorFireEvents As DataGridViewTextBoxColumn
    Friend WithEvents DataGridFilter As DataGridViewEx
    Friend WithEvents clnRInuse As DataGridViewTextBoxColumn
    Friend WithEvents ClnResistanceName As DataGridViewTextBoxColumn
    Friend WithEvents clnResistanceValue As DataGridViewTextBoxColumn
    Friend WithEvents clnRefRDensity As DataGridViewTextBoxColumn
    Friend WithEvents clnResStrength As DataGridViewTextBoxColumn
    Friend WithEvents clnResVal2 As DataGridViewTextBoxColumn
    Friend WithEvents ClnResLinear As DataGridViewCheckBoxColumn
    Friend WithEvents clnResNoThoroughfare As DataGridViewCheckBoxColumn
    Friend WithEvents clnResIcon As DataGridViewImageColumn
    Friend WithEvents clnRComment As DataGridViewTextBoxColumn
    Friend WithEvents clnFanName As DataGridViewTextBoxColumn
    Friend WithEvents clnFanIcon As DataGridViewImageColumn
    Friend WithEvents clnFanInUse As DataGridViewTextBoxColumn
    Friend WithEvents clnFanDens As DataGridViewTextBoxColumn
    Friend WithEvents clnFanDiam As DataGridViewTextBoxColumn
    Friend WithEvents clnFanArea As DataGridViewTextBoxColumn
    Friend WithEvents clnFanRevP As DataGridViewTextBoxColumn
    Friend WithEvents clnFanRevQ As DataGridViewTextBoxColumn
    Friend WithEvents clnFanRPM As DataGridViewTextBoxColumn
    Friend WithEvents TabVehicle As TabPage
    Friend WithEvents DataGridVehicle As DataGridViewEx
    Friend WithEvents DataGridHeat As DataGridViewEx
    Friend WithEvents ResetToDefaultsMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents DiscardCustomMenuItem As ToolStripMenuItem
    Friend WithEvents KeepExistingCustomPresetsMenuItem As ToolStripMenuItem
    Friend WithEvents TabExplosive As TabPage
    Friend WithEvents DataGridExplosive As DataGridView
    Friend WithEvents clnExplosiveInUse As DataGridViewTextBoxColumn
    Friend WithEvents clnExplosiveName As DataGridViewTextBoxColumn
    Friend WithEvents clnExplosiveYield_CO As DataGridViewTextBoxColumn
    Friend WithEvents clnExplosiveYield_CO2 As DataGridViewTextBoxColumn
    Friend WithEvents clnExplosiveYield_NO As DataGridViewTextBoxColumn
    Friend WithEvents clnExplosiveYield_NO2 As DataGridViewTextBoxColumn
    Friend WithEvents clnExplosiveYield_NOx As DataGridViewTextBoxColumn
    Friend WithEvents clnDoorNumber As DataGridViewTextBoxColumn
    Friend WithEvents clnDoorName As DataGridViewTextBoxColumn
    Friend WithEvents clnDoorArea As DataGridViewTextBoxColumn
    Friend WithEvents clnWetCount As DataGridViewTextBoxColumn
    Friend WithEvents clnWetName As DataGridViewTextBoxColumn
    Friend WithEvents clnWetFraction As DataGridViewTextBoxColumn
    Friend WithEvents TabGasNames As TabPage
    Friend WithEvents DataGridGasNames As DataGridView
    Friend WithEvents colGasNamesDefault As DataGridViewTextBoxColumn
    Friend WithEvents colCustomisedName As DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorNumber As DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorName As DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorIcon As DataGridViewImageColumn
    Friend WithEvents clnRegulatorOpeningTime As DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorClosingTime As DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorFittingShockLoss As DataGridViewTextBoxColumn
    Friend WithEvents clnRegulatorFittingArea As DataGridViewTextBoxColumn
    Friend WithEvents TabDustProfiles As TabPage
    Friend WithEvents DatagridDustProfiles As DataGridView
    Friend WithEvents clnInUseDustProfile As DataGridViewTextBoxColumn
    Friend WithEvents clnNameDustProfile As DataGridViewTextBoxColumn
    Friend WithEvents clnEditDustProfile As DataGridViewImageColumn
    Friend WithEvents clnComName As DataGridViewTextBoxColumn
    Friend WithEvents clnComDesc As DataGridViewTextBoxColumn
    Friend WithEvents clnComDensity As DataGridViewTextBoxColumn
    Friend WithEvents clnComHeatC As DataGridViewTextBoxColumn
    Friend WithEvents clnComO2 As DataGridViewTextBoxColumn
    Friend WithEvents clnComyCO2 As DataGridViewTextBoxColumn
    Friend WithEvents clnComYCOMin As DataGridViewTextBoxColumn
    Friend WithEvents clnComYCO As DataGridViewTextBoxColumn
    Friend WithEvents clnComyH2O As DataGridViewTextBoxColumn
    Friend WithEvents clnComyNOX As DataGridViewTextBoxColumn
    Friend WithEvents clnComyNH3 As DataGridViewTextBoxColumn
    Friend WithEvents clnComyHF As DataGridViewTextBoxColumn
    Friend WithEvents clnComyCH4 As DataGridViewTextBoxColumn
    Friend WithEvents clnComySoot As DataGridViewTextBoxColumn
    Friend WithEvents TabBatteryFire As TabPage
    Friend WithEvents datagridBatteryCombust As DataGridView
    Friend WithEvents clnBCName As DataGridViewTextBoxColumn
    Friend WithEvents clnBCDescription As DataGridViewTextBoxColumn
    Friend WithEvents clnBCCombustionHeat As DataGridViewTextBoxColumn
    Friend WithEvents clnBCO2Consumed As DataGridViewTextBoxColumn
    Friend WithEvents clnBCyCO2 As DataGridViewTextBoxColumn
    Friend WithEvents clnBCyCO As DataGridViewTextBoxColumn
    Friend WithEvents clnBCyNOx As DataGridViewTextBoxColumn
    Friend WithEvents clnBCySO2 As DataGridViewTextBoxColumn
    Friend WithEvents clnBCyHF As DataGridViewTextBoxColumn
    Friend WithEvents clnBCyHCL As DataGridViewTextBoxColumn
    Friend WithEvents clnBCySoot As DataGridViewTextBoxColumn
    Friend WithEvents clnVentFireNumber As DataGridViewTextBoxColumn
    Friend WithEvents clnVentFireName As DataGridViewTextBoxColumn
    Friend WithEvents clnVentFireEvents As DataGridViewTextBoxColumn
    Friend WithEvents clnNFriction As DataGridViewTextBoxColumn
    Friend WithEvents clnFrictionName As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicks in a DataGridViewButtonColumn do not raise a Click event of their own; they reach
    ''' code through the grid's CellClick or CellContentClick events, which carry the row and column
    ''' index.
    ''' </summary>
    Friend WithEvents clnLaunchFrictionCalculator As DataGridViewButtonColumn
    Friend WithEvents clnRoughnessValue As DataGridViewTextBoxColumn
    Friend WithEvents clnFrictionValue As DataGridViewTextBoxColumn
    Friend WithEvents clnKComment As DataGridViewTextBoxColumn
    Friend WithEvents FrictionFactorTexture As DataGridViewImageColumn
    Friend WithEvents FrictionTextureID As DataGridViewTextBoxColumn
    Friend WithEvents TextureScaleByFF As DataGridViewCheckBoxColumn

#Region "Members"

    ''' <summary>
    ''' Shared, so one logger serves every dlgPresets instance; it is Nothing until some code
    ''' assigns it, and a call through it before then throws NullReferenceException.
    ''' </summary>
    Private Shared mLogger As NLog.Logger

    ''' <summary>
    ''' Class-level Dim fields are Private; these Booleans start False, so the form begins as not
    ''' loading and with no unsaved changes until code sets them.
    ''' </summary>
    Dim mLoadingLevelPreferences As Boolean
    Dim mChangesMade As Boolean
    ''' <summary>
    ''' mDataSet, mTavleBindingSource and mSectionTable are independent references; a BindingSource
    ''' reflects table changes only when its DataSource is set to that table or data set.
    ''' </summary>
    Dim mDataSet As DataSet
    Dim mTavleBindingSource As BindingSource
    Dim mSectionTable As DataTable
    Dim ChangesNotSaved As Boolean
    ''' <summary>
    ''' previousCellText and currentCellText start as Nothing rather than an empty string, so
    ''' calling a String method on either before assignment throws.
    ''' </summary>
    Dim previousCellText As String
    ''' <summary>
    ''' These Object arrays are Nothing until assigned, and each element has to be cast back to its
    ''' real type when read, since Object() gives no compile-time typing.
    ''' </summary>
    Private DefaultCellEditStarted As Object()
    ''' <summary>
    ''' SelectedSectionValue is Single while lastNumericValue is Double, so copying the Double into
    ''' the Single can lose precision beyond about seven significant digits.
    ''' </summary>
    Dim SelectedSectionValue As Single
    Dim lastNumericValue As Double
    ''' <summary>
    ''' DateTime defaults to DateTime.MinValue (year 1), so DateTime.Now minus lastEditTime before
    ''' its first assignment gives a span of more than two thousand years, which any elapsed-time
    ''' threshold treats as long past.
    ''' </summary>
    Dim lastEditTime As DateTime
    Private DefaultDuctCellEditStarted As Object()
    Private DefaultResistanceCellEditStarted As Object()
    Private DefaultShockLCellEditStarted As Object()
    Private DefaultFrictionCellEditStarted As Object()
    Private DefaultFanCellEditStarted As Object()
    ''' <summary>
    ''' DataGridViewCellStyle is a reference type: if the same instance is set as the style of
    ''' several cells, a later change to it shows in all of them.
    ''' </summary>
    Dim dgtCellStyle As DataGridViewCellStyle
    ''' <summary>
    ''' IncrementRCount and IncrementSCount start at 0 and, being Integer, overflow with an
    ''' exception past 2,147,483,647 under default checked arithmetic.
    ''' </summary>
    Private IncrementRCount As Integer
    Dim currentCellText As String
    Private IncrementSCount As Integer
    ''' <summary>
    ''' Public, so code outside the form can set this flag before showing the dialog; it defaults to
    ''' False.
    ''' </summary>
    Public calledWithInPropertyGrid As Boolean
    Private mProfileImage As Image
    Private mResistanceImage As Image
    Private mFanImage As Image
    Private mRegulatorImage As Image

    ''' <summary>
    ''' Each array element is an immutable Tuple of two Integers read through Item1 and Item2, so
    ''' changing a count means replacing the element, for example arr(i) =
    ''' Tuple.Create(arr(i).Item1, arr(i).Item2 + 1); every array here is Nothing until created.
    ''' </summary>
    Dim currentResistanceCount As Tuple(Of Integer, Integer)()
    ''' <summary>
    ''' List fields such as currentAirwayPresetsList and unknownPresetIDs are Nothing until
    ''' constructed, so Add or Contains on them before then throws NullReferenceException.
    ''' </summary>
    Dim currentAirwayPresetsList As List(Of Integer)
    Dim currentShockCount As Tuple(Of Integer, Integer)()
    Dim currentResistanceCountRoom As Tuple(Of Integer, Integer)()
    Dim currentResistanceCountDoor As Tuple(Of Integer, Integer)()
    Dim currentShockCountRoom As Tuple(Of Integer, Integer)()
    Dim currentShockCountDoor As Tuple(Of Integer, Integer)()
    Dim currentAirCount As Tuple(Of Integer, Integer)()
    Dim currentAirCountRoom As Tuple(Of Integer, Integer)()
    Dim currentAirCountDoor As Tuple(Of Integer, Integer)()
    Dim currentPlayerCount As Tuple(Of Integer, Integer)()
    Private unknownPresetIDs As List(Of Integer)
    Dim currentPlayerCountRoom As Tuple(Of Integer, Integer)()
    Dim currentPlayerCountDoor As Tuple(Of Integer, Integer)()
    Dim currentSlayerCount As Tuple(Of Integer, Integer)()
    Dim currentSlayerCountRoom As Tuple(Of Integer, Integer)()
    Dim currentSlayerCountDoor As Tuple(Of Integer, Integer)()
    Dim currentProfileCount As Tuple(Of Integer, Integer)()
    Dim currentSensorCount As Tuple(Of Integer, Integer)()
    Dim currentCombustionCount As Tuple(Of Integer, Integer)()
    Dim currentFanCount As Tuple(Of Integer, Integer)()
    Dim currentWetCount As Tuple(Of Integer, Integer)()
    Dim currentShockLCount As Tuple(Of Integer, Integer)()
    Dim currentExplosiveYieldCount As Tuple(Of Integer, Integer)()
    Dim currentGasNameCount As Tuple(Of Integer, Integer)()
    Dim currentDampCount As Tuple(Of Integer, Integer)()
    Dim currentVentFireEventCount As Tuple(Of Integer, Integer)()
    Dim currentRoomFireEventCount As Tuple(Of Integer, Integer)()
    Dim currentDoorFireEventCount As Tuple(Of Integer, Integer)()
    Dim currentRegulatorTimeCount As Tuple(Of Integer, Integer)()
    Dim currentRegulatorFittingCount As Tuple(Of Integer, Integer)()

    ''' <summary>
    ''' ReadOnly with no initializer, so only a dlgPresets constructor can create this dictionary;
    ''' elsewhere the reference cannot be replaced, though entries can still be added or removed,
    ''' and a duplicate key passed to Add throws ArgumentException.
    ''' </summary>
    Private ReadOnly currentResDefDict As Dictionary(Of Integer, Guid)

    ' Refers to which tab was last being used
    Private startLocation As Integer
    ''' <summary>
    ''' defaultInitialLocation is a String and startLocation an Integer, so any link between the two
    ''' needs explicit conversion code.
    ''' </summary>
    Private defaultInitialLocation As String

    ''' <summary>
    ''' mPresetItems holds instances of PresetItem, a type nested in dlgPresets, so code outside the
    ''' class refers to it as dlgPresets.PresetItem.
    ''' </summary>
    Private mPresetItems As List(Of dlgPresets.PresetItem)
    ''' <summary>
    ''' mCopiedRows is List(Of Object), so each copied entry must be cast to its actual type before
    ''' use, and entries of mixed types can sit together.
    ''' </summary>
    Private mCopiedRows As List(Of Object)

    ''' <summary>
    ''' defaultUnitsList is ReadOnly and customUnitsList is not, so only the custom list's reference
    ''' can be replaced after construction; both lists' contents stay mutable.
    ''' </summary>
    Private ReadOnly defaultUnitsList As List(Of String)
    Private customUnitsList As List(Of String)

#End Region

End Class
