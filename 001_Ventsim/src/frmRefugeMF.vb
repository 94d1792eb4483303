' Declares the fields of a Windows Forms dialog class that is marked DesignerGenerated and
' Partial. The fields fall into two groups: the hosted controls, each held in a Friend WithEvents
' field, and a block of plain state fields at the end. Those state fields hold flags, counts, an
' index and references to other objects. Because the class is Partial, every field here is shared
' by name across the whole class, so renaming or retyping a field changes every place that uses
' it. The Imports statements at the top apply only to this file.
Imports System.ComponentModel
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports Chasm.Collections
Imports ChasmApp
Imports Chasm.Geometry
Imports Chasm.Data
Imports ChasmLicensing.Computers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRefugeMF
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared Friend WithEvents. Friend lets any code in the same assembly
    ''' reach the control. WithEvents turns the field into a property whose setter detaches
    ''' Handles-bound handlers from the old instance and attaches them to the new one. So assigning
    ''' a new control keeps its handlers working, while assigning Nothing silences them.
    ''' </summary>
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown exposes its Value as a Decimal, and the control keeps that value between
    ''' Minimum and Maximum. Setting Value from code outside that range throws
    ''' ArgumentOutOfRangeException instead of clamping it. For example, with Maximum = 10,
    ''' assigning 12 throws. Loading stored numbers into these controls therefore needs the range to
    ''' admit them first.
    ''' </summary>
    Friend WithEvents RASideWallThermalRAHeatTransferMultiplierOutside As System.Windows.Forms.NumericUpDown
    Friend WithEvents RARoofThermalInsulationHeatTransferMultiplierOutside As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal, so code that feeds it into Double arithmetic must convert it explicitly
    ''' or through VB's implicit widening. Going the other way, a Double assigned back to Value is
    ''' converted to Decimal and then checked against the control's range.
    ''' </summary>
    Friend WithEvents NumericNumberMiscDataFloorSlabSpecificHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMiscDataFloorSlabMass As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage appears only while it sits in a TabControl's TabPages collection. Setting the
    ''' page's Visible property or calling Hide does not remove its tab header. Hiding a page means
    ''' removing it from the collection, and showing it again means inserting it back at the wanted
    ''' index.
    ''' </summary>
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel is a container, so setting its Visible to False hides every child control with it.
    ''' The children's Value properties stay readable and settable while they are hidden.
    ''' </summary>
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls on a tab page that has never been selected still hold their Value. Code can read
    ''' and write them no matter which page is showing.
    ''' </summary>
    Friend WithEvents NumericNumberRASideWallThermalRATadThickness As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRASideWallThermalRAThermalConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRASideWallThermalRAHeatTransferMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRARoofThermalInsulationSeatingPadThickness As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRARoofThermalInsulationThermalConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRARoofThermalInsulationHeatTransferMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationSeatingPadThickness As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationThermalConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationHeatTransferMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationUnderOccupantsSeatingPadThickness As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationUnderOccupantsThermalConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberThermalPersonalInsulationUnderOccupantsSeatingPadThickness As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberThermalPersonalInsulationUnderOccupantsThermalConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRibWallHeatTransferMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRoofHeatTransferMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' Cells in a DataGridViewTextBoxColumn hold Object values, usually the text the user typed.
    ''' Reading them as numbers needs an explicit conversion plus handling for blank cells. The
    ''' cells of the new-row placeholder hold Nothing.
    ''' </summary>
    Friend WithEvents TimeInDays As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberDataOutsideEnvironmentDriftAgeOfVentilation As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentVirginRockTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label196 As System.Windows.Forms.Label
    ''' <summary>
    ''' While AllowUserToAddRows is True, Rows.Count includes the empty new row at the bottom. For
    ''' example, three entered rows give Rows.Count = 4, so a loop over data rows should stop at
    ''' Count - 2, or skip the row whose IsNewRow is True.
    ''' </summary>
    Friend WithEvents DriftWallTemperatureGrid As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A column is referenced both through this field and through the grid's Columns collection.
    ''' Its Name property, not this field name, is the key that Columns("...") looks up.
    ''' </summary>
    Friend WithEvents Temperature As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Like the other panels, hiding this one hides its children but keeps their values. A value
    ''' entered here therefore still exists when the panel is not shown.
    ''' </summary>
    Friend WithEvents InitialConditionsAdvanced As System.Windows.Forms.Panel
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberInitConditionsOutsideRAAirVelocity As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberInitConditionsInsideRABarPressure As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberInitConditionsInsideRAAirTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberInitConditionsInsideRAAirHumidity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAAirTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAAirHumidity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAInitSteadyStateAirTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRARibSteadyStateSurfaceTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAFloorSteadyStateSurfaceTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRARoofSteadyStateSurfaceTemp As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A TabPage's controls are created with the form whether or not the page is ever selected.
    ''' Their values therefore exist from the moment the form is constructed.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberDataOutsideEnvironmentDriftCrossSection As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentDriftPerimeter As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentDriftLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRibWallThermalConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRibWallSpecificHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRibWallDensity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentFloorConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentFloorSpecificHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentFloorDensity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRoofConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRoofSpecificHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRoofDensity As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The controls on this panel keep their values whether or not the panel is visible. Hiding the
    ''' panel does not reset or disable them.
    ''' </summary>
    Friend WithEvents OutsideConditionsAdvanced As System.Windows.Forms.Panel
    Friend WithEvents NumericNumberDataOutsideEnvironmentFloorHeatTransferMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex and SelectedTab both change when a page is added, removed or selected. Either
    ''' change raises SelectedIndexChanged, whether the user clicked a tab or code caused it.
    ''' Handlers on this control should therefore tolerate changes made from code.
    ''' </summary>
    Friend WithEvents ViewControl As System.Windows.Forms.TabControl
    Friend WithEvents StandardViewTab As System.Windows.Forms.TabPage
    Friend WithEvents AdvancedTab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each menu item raises Click when chosen. Its Checked state toggles by itself only when
    ''' CheckOnClick is True; otherwise code has to set Checked.
    ''' </summary>
    Friend WithEvents WetMine6PersonIncreasedHeatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WetMine6PersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DryMine23PersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DryMine10PersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DryMine6PersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetToExampleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WetMine6PersonInsulationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WetMine10PersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WetMine23PersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WetMine23Person1500cfmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WetMine30PersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Menu items placed under another item's DropDownItems open as a submenu. A parent item can
    ''' have a Click handler of its own, but the submenu opens whether or not it has one.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabSeparatedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommaSeparatedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabSeparatedToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommaSeparatedToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a divider line and cannot be clicked.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveAsTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' On a form shown with ShowDialog, a Button closes the form only when its DialogResult
    ''' property is not None, or when code sets the form's DialogResult. The form's AcceptButton and
    ''' CancelButton properties decide which buttons Enter and Esc press.
    ''' </summary>
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell, and its column and row styles
    ''' decide each child's size. Moving a child between cells means changing its cell position, not
    ''' its Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The selected folder is in SelectedPath. It is meaningful only when ShowDialog returns
    ''' DialogResult.OK, since a cancelled dialog can leave the previous or initial path in place.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataThermalConductivity As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' FileName holds the chosen path only after ShowDialog returns OK. With the default
    ''' OverwritePrompt = True, the dialog itself asks before returning an existing file name.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' With the default CheckFileExists = True, the dialog refuses names of files that do not
    ''' exist. On OK, FileName holds the chosen path, and it also holds FileNames(0) when
    ''' Multiselect is on.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Two items that stand for alternative choices are not kept mutually exclusive by the menu
    ''' strip itself. Keeping only one of them Checked has to be done in code.
    ''' </summary>
    Friend WithEvents AdvancedView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaseConditionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SurroundingConditionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CondensationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TemperatureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveRunTestLocation As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is selected. Reading SelectedItem in that state gives
    ''' Nothing. Setting SelectedIndex from code raises SelectedIndexChanged just as a user pick
    ''' does.
    ''' </summary>
    Friend WithEvents ComboBoxTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents RAOutsideWestnessFactor As System.Windows.Forms.NumericUpDown
    Friend WithEvents FloorCoolingFlux As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A form shows a MenuStrip as its main menu when the strip is assigned to the form's
    ''' MainMenuStrip property and added to its Controls.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents AirExchangeRH As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents AirExchangeTemperature As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' With DropDownStyle set to DropDownList, the user can only pick an existing item. With the
    ''' editable styles, Text can hold a value that matches no item while SelectedIndex stays -1.
    ''' </summary>
    Friend WithEvents AirExchangeModel As System.Windows.Forms.ComboBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents RAInternalExchangeRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents DriftAirExchangeRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberMiscDataRadiationViewFactorMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMiscDataFlowAdmittanceMultiplierVertical As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMiscDataFlowAdmittanceMultiplierHorizontal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents LabelNNN As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons that share the same parent container are mutually exclusive when AutoCheck is
    ''' True. Checking one raises CheckedChanged on both the newly checked button and the one being
    ''' cleared.
    ''' </summary>
    Friend WithEvents RadioButtonMainScrubDataHangingCO2 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataHeatDissipationPerPerson As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataMoistureGenerationPerPerson As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Like every NumericUpDown, this control shows its value rounded to DecimalPlaces, but Value
    ''' keeps whatever Decimal was assigned. The text on screen can therefore differ from the stored
    ''' number.
    ''' </summary>
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents HumanSurfaceWetnessFactor As System.Windows.Forms.NumericUpDown
    Friend WithEvents HumanMoistureModel As System.Windows.Forms.ComboBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberMainScrubDataNumberOfScrubbersInEachRow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberMainScrubDataRowsofScrubbersalonglength As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataContactDiameterFloor As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataHeightPercentRAHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataMass As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click for mouse clicks, for Space or Enter while it has focus, and for calls
    ''' to PerformClick.
    ''' </summary>
    Friend WithEvents ButtonAutoPosition As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonDeleteOccupant As System.Windows.Forms.Button
    ''' <summary>
    ''' A SplitContainer holds its children in Panel1 and Panel2. Collapsing one panel through
    ''' Panel1Collapsed or Panel2Collapsed hides it without disposing its children.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' The grid's cell values are Objects, and CellValueChanged fires for edits made from code as
    ''' well as by the user. Handlers that write back into the grid can therefore re-enter
    ''' themselves.
    ''' </summary>
    Friend WithEvents DataGridViewHSEData As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' When a ContextMenuStrip opens, its SourceControl property tells which control it opened
    ''' over. A single strip can thus serve several controls, and code reads SourceControl to act on
    ''' the right one.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EnableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelHSEBACK As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Panel raises Paint whenever it must redraw. Drawing done outside Paint is lost on the next
    ''' redraw unless Invalidate triggers a repaint that redraws it.
    ''' </summary>
    Friend WithEvents PanelHSEVisual As System.Windows.Forms.Panel
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents MinerGeneralStandard As System.Windows.Forms.Panel
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents HSEData As System.Windows.Forms.TabPage
    Friend WithEvents MinerGeneralAdvanced As System.Windows.Forms.Panel
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataSpecificHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataSurfaceArea As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataHumanInitialTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataHeatTransferCoefficientMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    ''' <summary>
    ''' As with the other grids, while AllowUserToAddRows is True the last row is a placeholder. Its
    ''' IsNewRow is True, and its cells are Nothing until the user edits them.
    ''' </summary>
    Friend WithEvents DataGridViewScrubberDistributionData As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButtonMainScrubDataSingleBoxTypeCO2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new Image does not dispose the previous one, so a replaced bitmap stays alive
    ''' until nothing else references it.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsHeatConductivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsHeatCoefficientMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberConnectionUtilityPurgingMainScrubber As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsThickness As System.Windows.Forms.NumericUpDown
    Friend WithEvents RoomTabAdvanced As System.Windows.Forms.Panel
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Room As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberRowsLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberOccupentsRow As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainShelterRoomDimensionsLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainShelterRoomDimensionsWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainShelterRoomDimensionsHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NumericNumberMainScrubDataContactDiameterWithFloor As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataHeightPercentageRAHeaight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataSurfaceArea As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataMass As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataInitialTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataSpecificHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataHeatDissipation As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' SelectedIndex gives the position of the chosen item. It starts at -1 unless an item is
    ''' selected at design time or by code.
    ''' </summary>
    Friend WithEvents TimeDiscretizationFlag As System.Windows.Forms.ComboBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    ''' <summary>
    ''' This value, like every NumericUpDown value, is a Decimal. Using it as a count needs a
    ''' conversion such as CInt, which rounds half to even: for example 2.5 becomes 2 and 3.5
    ''' becomes 4.
    ''' </summary>
    Friend WithEvents NumberOfTimeSteps As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    ''' <summary>
    ''' Arithmetic on these four Decimal values stays exact in decimal. For example, 0.1 + 0.2 gives
    ''' exactly 0.3, unlike Double. Results lose that exactness once they are converted to Double.
    ''' </summary>
    Friend WithEvents UnitOfTimeInSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents SimulationStartTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents SimulationStopTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents SmallestTimeInStepUnits As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label180 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, through the message loop, only while
    ''' Enabled is True. It fires every Interval milliseconds, 100 by default. Ticks never overlap
    ''' each other or other UI handlers, but a slow handler delays later ticks.
    ''' </summary>
    Friend WithEvents TimerUpdatefix As System.Windows.Forms.Timer

    ''' <summary>
    ''' Boolean fields start as False and Integer fields start at 0 until code assigns them.
    ''' </summary>
    Public firstopen As Boolean

    ''' <summary>
    ''' This field is Private, so only code inside this class can read or change it.
    ''' </summary>
    Private scrubhidden As Boolean

    Private gridclosed As Boolean

    ''' <summary>
    ''' A reference field starts as Nothing. Any member access through it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Public typerefugecls As typerefuge1

    ''' <summary>
    ''' Like typerefugecls, this field is Nothing until assigned. Code that reads it must run after
    ''' that assignment.
    ''' </summary>
    Public typesveloadcls As SaveLoadClassRefuge

    Public varmousedown As Boolean

    ''' <summary>
    ''' Because an Integer defaults to 0 and 0 is a valid combo index, this value alone cannot tell
    ''' "never set" apart from "first item".
    ''' </summary>
    Public selectedtemplatestart As Integer

    ''' <summary>
    ''' VB checks Integer arithmetic for overflow by default, so incrementing past Integer.MaxValue
    ''' (2147483647) throws OverflowException rather than wrapping around.
    ''' </summary>
    Public TotalNumberOfHumans As Integer

    Public TotalNumberOfScrubbers As Integer

    ''' <summary>
    ''' Dim at class level declares a Private field, so this flag is reachable only from within the
    ''' class.
    ''' </summary>
    Dim refugedatachecked As Boolean

    ''' <summary>
    ''' Its default of 0 is also a valid index, so this field cannot signal "not set" by its value
    ''' alone.
    ''' </summary>
    Public airwayIndex As Integer
    ''' <summary>
    ''' All three flags start as False. Each is Public, so code outside the form can read and set
    ''' it.
    ''' </summary>
    Public initialised As Boolean
    Public usersmodifiedflag As Boolean
    Public deleteoccipentflag As Boolean
    ''' <summary>
    ''' This field starts as Nothing, and it is Public, so other code can assign it.
    ''' </summary>
    Public RAOBject As MFRAObjects
End Class
