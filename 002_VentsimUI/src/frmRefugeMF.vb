' Declares the controls of a Windows Forms dialog and a small set of form-level state fields. The
' controls are menus, file and folder dialogs, a tab control whose pages hold many NumericUpDown
' inputs, two data grids, combo boxes, radio buttons and buttons. Every control field is Friend
' and WithEvents, so handlers declared with Handles clauses attach to whatever object the field
' currently holds. The state fields start at False, 0 or Nothing until other code assigns them,
' and only the logger is Shared across instances. No constructor or method appears here, so
' nothing is created yet: the declarations fix only names and types.
Imports System.ComponentModel
Imports NLog
Imports VentsimData
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmRefugeMF
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not only from this
    ''' form, so renaming or retyping a field affects every such caller and every Handles clause
    ''' that names it.
    ''' </summary>
    Friend WithEvents Panel8 As Panel

    ''' <summary>
    ''' Both file dialogs return DialogResult.OK from ShowDialog only when the user confirms, so
    ''' FileName should be read only after checking that result; on Cancel it keeps its earlier
    ''' value.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different ToolStripMenuItem to one moves
    ''' its Handles-wired handlers to the new object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' If a Button's DialogResult property is set to anything other than None, clicking it closes a
    ''' modally shown form and returns that value from ShowDialog.
    ''' </summary>
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnOK As Button
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 when no item is selected, so code that uses it to index a list
    ''' must handle that case before indexing.
    ''' </summary>
    Friend WithEvents ComboBoxTemplate As ComboBox
    Friend WithEvents Label101 As Label
    ''' <summary>
    ''' A ToolStripSeparator only draws a dividing line; it cannot be selected and raises no click
    ''' of its own.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents Button1 As Button
    Friend WithEvents LabelNNN As Label
    ''' <summary>
    ''' These four items come in two pairs with matching names, and the trailing 1 exists only
    ''' because every field name in a class must be unique.
    ''' </summary>
    Friend WithEvents TabSeparatedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CommaSeparatedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabSeparatedToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CommaSeparatedToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Button2 As Button
    Friend WithEvents ButtonSaveRunTestLocation As Button
    ''' <summary>
    ''' FolderBrowserDialog.SelectedPath is meaningful only after ShowDialog returns
    ''' DialogResult.OK.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    ''' <summary>
    ''' The type is fully qualified because System.Threading is imported and also defines a Timer,
    ''' so a bare Timer would be ambiguous; this Windows Forms timer raises Tick on the UI thread,
    ''' so its handlers may touch controls directly.
    ''' </summary>
    Friend WithEvents TimerUpdatefix As System.Windows.Forms.Timer
    Friend WithEvents GraphToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TemperatureToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CondensationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HistoryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsTemplateToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Despite its name this field is a ToolStripSeparator, not a menu item, so it has no click
    ''' behaviour to handle.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents ResetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SurroundingConditionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BaseConditionsToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip appears only for controls whose ContextMenuStrip property points at it,
    ''' or when Show is called on it.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents EnableToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DisableToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell, so moving a control means
    ''' changing its cell rather than its Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Button3 As Button
    ''' <summary>
    ''' Tab page fields are declared out of numeric order; the order the tabs appear in is set by
    ''' the TabControl's TabPages collection, not by the order of these fields.
    ''' </summary>
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Label108 As Label
    Friend WithEvents Label107 As Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal bounded by Minimum and Maximum; assigning a value outside
    ''' that range throws ArgumentOutOfRangeException, so loaded data should be clamped or checked
    ''' first.
    ''' </summary>
    Friend WithEvents DriftAirExchangeRate As NumericUpDown
    Friend WithEvents Label96 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Label93 As Label
    ''' <summary>
    ''' Values from these controls are Decimal, so using them in Double arithmetic needs an explicit
    ''' conversion such as CDbl, and Decimal-to-Double conversion can lose digits beyond Double
    ''' precision.
    ''' </summary>
    Friend WithEvents NumericNumberMiscDataRadiationViewFactorMultiplier As NumericUpDown
    Friend WithEvents NumericNumberMiscDataFlowAdmittanceMultiplierVertical As NumericUpDown
    Friend WithEvents NumericNumberMiscDataFlowAdmittanceMultiplierHorizontal As NumericUpDown
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Label173 As Label
    Friend WithEvents Label174 As Label
    Friend WithEvents Label171 As Label
    Friend WithEvents Label172 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents Label170 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents Label168 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label20 As Label
    Friend WithEvents NumericNumberRASideWallThermalRATadThickness As NumericUpDown
    Friend WithEvents NumericNumberRASideWallThermalRAThermalConductivity As NumericUpDown
    Friend WithEvents NumericNumberRASideWallThermalRAHeatTransferMultiplier As NumericUpDown
    Friend WithEvents NumericNumberRARoofThermalInsulationSeatingPadThickness As NumericUpDown
    Friend WithEvents NumericNumberRARoofThermalInsulationThermalConductivity As NumericUpDown
    Friend WithEvents NumericNumberRARoofThermalInsulationHeatTransferMultiplier As NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationSeatingPadThickness As NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationThermalConductivity As NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationHeatTransferMultiplier As NumericUpDown
    ''' <summary>
    ''' The two Under Occupants pairs here and below differ only in their middle words, so edits
    ''' must check which control is meant.
    ''' </summary>
    Friend WithEvents NumericNumberRAFloorThermalInsulationUnderOccupantsSeatingPadThickness As NumericUpDown
    Friend WithEvents NumericNumberRAFloorThermalInsulationUnderOccupantsThermalConductivity As NumericUpDown
    Friend WithEvents NumericNumberThermalPersonalInsulationUnderOccupantsSeatingPadThickness As NumericUpDown
    Friend WithEvents NumericNumberThermalPersonalInsulationUnderOccupantsThermalConductivity As NumericUpDown
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Label157 As Label
    Friend WithEvents Label158 As Label
    Friend WithEvents Label159 As Label
    Friend WithEvents Label156 As Label
    Friend WithEvents Label155 As Label
    Friend WithEvents Label154 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Label152 As Label
    Friend WithEvents Label150 As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label19 As Label
    ''' <summary>
    ''' Outside-environment inputs follow one naming pattern: prefix, group, then quantity; keeping
    ''' that pattern makes the matching label and value easy to find.
    ''' </summary>
    Friend WithEvents NumericNumberDataOutsideEnvironmentDriftCrossSection As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentDriftPerimeter As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentDriftLength As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentDriftAgeOfVentilation As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentVirginRockTemp As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRibWallThermalConductivity As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRibWallSpecificHeat As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRibWallDensity As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRibWallHeatTransferMultiplier As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentFloorConductivity As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentFloorSpecificHeat As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentFloorDensity As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentFloorHeatTransferMultiplier As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRoofConductivity As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRoofSpecificHeat As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRoofDensity As NumericUpDown
    Friend WithEvents NumericNumberDataOutsideEnvironmentRoofHeatTransferMultiplier As NumericUpDown
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Label146 As Label
    Friend WithEvents Label147 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label18 As Label
    ''' <summary>
    ''' Initial-condition inputs are split into Inside and Outside groups by the words in each
    ''' control's name.
    ''' </summary>
    Friend WithEvents NumericNumberInitConditionsInsideRABarPressure As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsInsideRAAirTemp As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsInsideRAAirHumidity As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAAirTemp As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAAirHumidity As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAAirVelocity As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAInitSteadyStateAirTemp As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRARibSteadyStateSurfaceTemp As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRAFloorSteadyStateSurfaceTemp As NumericUpDown
    Friend WithEvents NumericNumberInitConditionsOutsideRARoofSteadyStateSurfaceTemp As NumericUpDown
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label122 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label50 As Label
    ''' <summary>
    ''' When AllowUserToAddRows is true a DataGridView keeps an extra placeholder row at the end, so
    ''' loops over Rows should skip rows whose IsNewRow is True or they will read empty cells.
    ''' </summary>
    Friend WithEvents DataGridViewScrubberDistributionData As DataGridView
    ''' <summary>
    ''' RadioButtons that share a parent container and keep AutoCheck on are mutually exclusive, so
    ''' checking one clears the other without extra code.
    ''' </summary>
    Friend WithEvents RadioButtonMainScrubDataSingleBoxTypeCO2 As RadioButton
    Friend WithEvents RadioButtonMainScrubDataHangingCO2 As RadioButton
    Friend WithEvents Label106 As Label
    Friend WithEvents NumericNumberMainScrubDataNumberOfScrubbersInEachRow As NumericUpDown
    Friend WithEvents Label105 As Label
    Friend WithEvents NumericNumberMainScrubDataRowsofScrubbersalonglength As NumericUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents NumericNumberMainScrubDataContactDiameterWithFloor As NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataHeightPercentageRAHeaight As NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataSurfaceArea As NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataMass As NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataInitialTemp As NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataSpecificHeat As NumericUpDown
    Friend WithEvents NumericNumberMainScrubDataHeatDissipation As NumericUpDown
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents ButtonDeleteOccupant As Button
    ''' <summary>
    ''' A SplitContainer holds two panels split by a movable bar; its child controls live in Panel1
    ''' or Panel2, not in the SplitContainer directly.
    ''' </summary>
    Friend WithEvents SplitContainer1 As SplitContainer
    ''' <summary>
    ''' DataGridViewHSEData is the second data grid of the form, and the placeholder-row rule above
    ''' applies to it as well.
    ''' </summary>
    Friend WithEvents DataGridViewHSEData As DataGridView
    Friend WithEvents PanelHSEBACK As Panel
    ''' <summary>
    ''' Panels can be drawn on by handling their Paint event; calling Invalidate queues a repaint
    ''' instead of drawing at once.
    ''' </summary>
    Friend WithEvents PanelHSEVisual As Panel
    Friend WithEvents Label100 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents ButtonAutoPosition As Button
    Friend WithEvents Label17 As Label
    ''' <summary>
    ''' HSEData and Room are TabPage fields even though their names do not follow the TabPageN
    ''' pattern of the other pages.
    ''' </summary>
    Friend WithEvents HSEData As TabPage
    ''' <summary>
    ''' HumanMoistureModel, AirExchangeModel and TimeDiscretizationFlag are ComboBoxes, so each must
    ''' be checked for SelectedIndex -1 before use.
    ''' </summary>
    Friend WithEvents HumanMoistureModel As ComboBox
    Friend WithEvents Label160 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataContactDiameterFloor As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataHeightPercentRAHeight As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataMass As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataSpecificHeat As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataSurfaceArea As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataHeatDissipationPerPerson As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataMoistureGenerationPerPerson As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataThermalConductivity As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataHumanInitialTemp As NumericUpDown
    Friend WithEvents NumericNumberGeneralHumanScrubEquiptDataHeatTransferCoefficientMultiplier As NumericUpDown
    Friend WithEvents Room As TabPage
    Friend WithEvents Label115 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsThickness As NumericUpDown
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsHeatConductivity As NumericUpDown
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsHeatCoefficientMultiplier As NumericUpDown
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the previous one; whoever replaces it
    ''' must dispose it.
    ''' </summary>
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents NumericNumberRowsLength As NumericUpDown
    Friend WithEvents NumericNumberOccupentsRow As NumericUpDown
    Friend WithEvents NumericNumberMainShelterRoomDimensionsLength As NumericUpDown
    Friend WithEvents NumericNumberMainShelterRoomDimensionsWidth As NumericUpDown
    Friend WithEvents NumericNumberMainShelterRoomDimensionsHeight As NumericUpDown
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsLength As NumericUpDown
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsWidth As NumericUpDown
    Friend WithEvents NumericNumberUtilityPurgingMainScrubberRoomDimensionsHeight As NumericUpDown
    Friend WithEvents NumericNumberConnectionUtilityPurgingMainScrubber As NumericUpDown
    ''' <summary>
    ''' TabControl.SelectedIndex follows the TabPages collection order, so inserting or removing a
    ''' page shifts the index of each page after it.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    ''' <summary>
    ''' RAInternalExchangeRate and DriftAirExchangeRate are separate inputs with no shared range;
    ''' each keeps its own Minimum and Maximum.
    ''' </summary>
    Friend WithEvents RAInternalExchangeRate As NumericUpDown
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label180 As Label
    Friend WithEvents Label188 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents RAOutsideWestnessFactor As NumericUpDown
    Friend WithEvents Label185 As Label
    Friend WithEvents FloorCoolingFlux As NumericUpDown
    Friend WithEvents Label182 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents AirExchangeRH As NumericUpDown
    Friend WithEvents Label181 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents AirExchangeTemperature As NumericUpDown
    Friend WithEvents AirExchangeModel As ComboBox
    Friend WithEvents Label137 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents Label166 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents NumericNumberMiscDataFloorSlabSpecificHeat As NumericUpDown
    Friend WithEvents NumericNumberMiscDataFloorSlabMass As NumericUpDown
    Friend WithEvents TimeDiscretizationFlag As ComboBox
    Friend WithEvents Label148 As Label
    ''' <summary>
    ''' If this control allows decimal places, converting its Value with CInt rounds halves to the
    ''' nearest even number: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Friend WithEvents NumberOfTimeSteps As NumericUpDown
    Friend WithEvents Label162 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents Label176 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents Label178 As Label
    Friend WithEvents Label179 As Label
    ''' <summary>
    ''' These four time inputs are independent controls; nothing here makes start precede stop or
    ''' keeps the step within the run, so any such rule must be enforced where the values are read.
    ''' </summary>
    Friend WithEvents UnitOfTimeInSeconds As NumericUpDown
    Friend WithEvents SimulationStartTime As NumericUpDown
    Friend WithEvents SimulationStopTime As NumericUpDown
    Friend WithEvents SmallestTimeInStepUnits As NumericUpDown
    Friend WithEvents Label184 As Label
    Friend WithEvents HumanSurfaceWetnessFactor As NumericUpDown

    ''' <summary>
    ''' Public Boolean fields default to False, so this reads False until some code sets it.
    ''' </summary>
    Public firstopen As Boolean
    ''' <summary>
    ''' Shared means one Logger is held for every instance of the form; it is Nothing until
    ''' assigned, and calling it before then throws NullReferenceException.
    ''' </summary>
    Shared NLog As Logger
    ''' <summary>
    ''' Dim at class level makes these fields Private to the class; both start False.
    ''' </summary>
    Dim fillinprogress As Boolean
    Dim blanktablefill As Boolean

    ''' <summary>
    ''' These object fields start as Nothing and are Public, so any code holding the form can
    ''' replace them; each use must expect Nothing until one is assigned.
    ''' </summary>
    Public typerefugecls As typerefuge1
    Public typesveloadcls As SaveLoadClassRefuge
    Public varmousedown As Boolean
    ''' <summary>
    ''' An Integer field defaults to 0 until assigned.
    ''' </summary>
    Public selectedtemplatestart As Integer
    ''' <summary>
    ''' One declaration creates two separate Integer fields, both starting at 0.
    ''' </summary>
    Public TotalNumberOfHumans, TotalNumberOfScrubbers As Integer
    ''' <summary>
    ''' Private by Dim and False until set, unlike the Public flags around it.
    ''' </summary>
    Dim OccupantAutoposition As Boolean

    ''' <summary>
    ''' Public Integer fields, 0 until assigned, readable and writable from outside the form.
    ''' </summary>
    Public airwayIndex As Integer
    Public initialised As Boolean

    ''' <summary>
    ''' Both flags are Public Booleans that start False and can be set by code outside the form.
    ''' </summary>
    Public usersmodifiedflag As Boolean
    Public deleteoccipentflag As Boolean


End Class
