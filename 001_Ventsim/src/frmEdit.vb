' Declares a Windows Forms dialog class whose members are all fields: its controls and a small set
' of form-level state. The controls are a main TabControl whose TabPage fields are named for
' airway, fan, heat, contaminant, info and records content, a second TabControl, three graph
' controls, a custom menu strip, and the text boxes, combo boxes, check boxes, radio buttons,
' spinners, labels and buttons that sit among them. No methods are defined here, so each control
' field is Nothing until a control is created and assigned to it. Each state field starts at its
' type's default: False, 0, Nothing or Color.Empty. The System.Math import applies to this source
' file only and lets Math members be called without the Math prefix.
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEdit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field from here down to Label38 is Friend, so any code in the same assembly
    ''' can read or replace it. Each is also WithEvents, so handlers bound with a Handles clause
    ''' follow the field: assigning a new control moves those handlers to it, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    ''' <summary>
    ''' ToolTip1 is a component, not a control, so it never appears in any Controls collection; tip
    ''' text is attached to each control through the ToolTip's SetToolTip method, not through a
    ''' property of the control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnApply As System.Windows.Forms.Button
    ''' <summary>
    ''' tabs is the main TabControl. The frm-prefixed fields below, such as frmAirway, frmFan,
    ''' frmHeat, frmContam, frmInfo and frmRecords, are TabPage objects, not forms, so they are
    ''' pages of a TabControl rather than windows of their own.
    ''' </summary>
    Friend WithEvents tabs As System.Windows.Forms.TabControl
    Friend WithEvents frmAirway As System.Windows.Forms.TabPage
    Friend WithEvents grpOptions As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSecondary As System.Windows.Forms.Button
    Friend WithEvents chkEvase As System.Windows.Forms.CheckBox
    Friend WithEvents lbuEvaseOut As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox raises SelectedIndexChanged both when the user picks an item and when code sets
    ''' SelectedIndex or Text. Any handler on these combo boxes therefore also runs while code is
    ''' filling the form.
    ''' </summary>
    Friend WithEvents cmbPrimary As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSecondary As System.Windows.Forms.ComboBox
    Friend WithEvents txtEvaseArea As System.Windows.Forms.TextBox
    Friend WithEvents cmbAirType As System.Windows.Forms.ComboBox
    Friend WithEvents cmdPrimary As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckedChanged fires whenever code changes Checked, not only on a user click, so setting
    ''' these check boxes while loading values also runs any bound handlers.
    ''' </summary>
    Friend WithEvents chkSurfaceEntry As System.Windows.Forms.CheckBox
    Friend WithEvents chkRestrictReverse As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAirType As System.Windows.Forms.Button
    Friend WithEvents chkAirwayAllowOpen As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowData As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The TextBox fields hold their values only as Text strings. Any number read from them has to
    ''' be parsed, and parsing can fail on text that is not a valid number in the current culture.
    ''' </summary>
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents lbuQ As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtVel As System.Windows.Forms.TextBox
    Friend WithEvents lbuVel As System.Windows.Forms.Label
    Friend WithEvents LblFP As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtPressure As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' nmAirways is a NumericUpDown. Its Value is a Decimal, so using it as a count needs an
    ''' explicit conversion. Setting Value from code to anything outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents nmAirways As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbShape As System.Windows.Forms.ComboBox
    Friend WithEvents chkFixLength As System.Windows.Forms.CheckBox
    Friend WithEvents lblHeight As System.Windows.Forms.Label
    Friend WithEvents lblWidth As System.Windows.Forms.Label
    Friend WithEvents txtLength As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents lbuL As System.Windows.Forms.Label
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbuArea As System.Windows.Forms.Label
    Friend WithEvents txtArea As System.Windows.Forms.TextBox
    Friend WithEvents lbuLength1 As System.Windows.Forms.Label
    Friend WithEvents lbuHeight As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents shockRefresh As System.Windows.Forms.Button
    Friend WithEvents chkKDensityAdjust As System.Windows.Forms.CheckBox
    Friend WithEvents chkRDensityAdjust As System.Windows.Forms.CheckBox
    Friend WithEvents lbuK As System.Windows.Forms.Label
    Friend WithEvents cmdShock As System.Windows.Forms.Button
    Friend WithEvents cmdFriction As System.Windows.Forms.Button
    Friend WithEvents cmdResistance As System.Windows.Forms.Button
    Friend WithEvents cmbK As System.Windows.Forms.ComboBox
    Friend WithEvents cmbShock As System.Windows.Forms.ComboBox
    Friend WithEvents cmbR As System.Windows.Forms.ComboBox
    Friend WithEvents txtShock As System.Windows.Forms.TextBox
    Friend WithEvents txtK As System.Windows.Forms.TextBox
    Friend WithEvents txtResistance As System.Windows.Forms.TextBox
    Friend WithEvents lbuShock As System.Windows.Forms.Label
    Friend WithEvents lbuR As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel4 is a plain Panel. Unlike the GroupBox fields, it shows no caption, so its Text is not
    ''' visible to the user.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TxtFromZ As System.Windows.Forms.TextBox
    Friend WithEvents TxtFromY As System.Windows.Forms.TextBox
    Friend WithEvents HUnique As System.Windows.Forms.TextBox
    Friend WithEvents TxtFromX As System.Windows.Forms.TextBox
    Friend WithEvents LblName As System.Windows.Forms.Label
    Friend WithEvents LblTo As System.Windows.Forms.Label
    Friend WithEvents LblFrom As System.Windows.Forms.Label
    Friend WithEvents txtToZ As System.Windows.Forms.TextBox
    Friend WithEvents txtToY As System.Windows.Forms.TextBox
    Friend WithEvents txtToX As System.Windows.Forms.TextBox
    Friend WithEvents txtIndexMain As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    ''' <summary>
    ''' frmFan is the fan TabPage. The fan controls declared after it are grouped into GroupBoxFan,
    ''' grpFanOptions, grpFanConfig and GroupFanPanel only where they are added to those containers,
    ''' not by the order in which they are declared here.
    ''' </summary>
    Friend WithEvents frmFan As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxFan As System.Windows.Forms.GroupBox
    Friend WithEvents grpFanOptions As System.Windows.Forms.GroupBox
    Friend WithEvents txtFixPress2 As System.Windows.Forms.TextBox
    Friend WithEvents chkFixP As System.Windows.Forms.CheckBox
    Friend WithEvents chkFixQA As System.Windows.Forms.CheckBox
    Friend WithEvents lbuQFix2 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons are mutually exclusive only with siblings in the same parent container.
    ''' rbstatic2 and rbtotal2 act as one choice only if they share a parent, and the same holds for
    ''' rbseries and rbparallel.
    ''' </summary>
    Friend WithEvents rbstatic2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtotal2 As System.Windows.Forms.RadioButton
    Friend WithEvents lbuP2 As System.Windows.Forms.Label
    Friend WithEvents txtFixFlow2 As System.Windows.Forms.TextBox
    Friend WithEvents grpFanConfig As System.Windows.Forms.GroupBox
    Friend WithEvents chkEvase2 As System.Windows.Forms.CheckBox
    Friend WithEvents rbseries As System.Windows.Forms.RadioButton
    Friend WithEvents rbparallel As System.Windows.Forms.RadioButton
    Friend WithEvents LbuEvase2 As System.Windows.Forms.Label
    Friend WithEvents txtRPM As System.Windows.Forms.TextBox
    Friend WithEvents txtEvase As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' rbFanRev, rbFanOn and rbFanOff give three exclusive states when they share a container.
    ''' Setting Checked on one from code clears the others and raises CheckedChanged on both the
    ''' newly checked and the cleared button.
    ''' </summary>
    Friend WithEvents rbFanRev As System.Windows.Forms.RadioButton
    Friend WithEvents rbFanOn As System.Windows.Forms.RadioButton
    Friend WithEvents rbFanOff As System.Windows.Forms.RadioButton
    Friend WithEvents btnClearFan2 As System.Windows.Forms.Button
    ''' <summary>
    ''' nmNumberFans2 is a NumericUpDown, so the same Decimal conversion and Minimum/Maximum range
    ''' rule described for nmAirways apply to it.
    ''' </summary>
    Friend WithEvents nmNumberFans2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CmbFan2 As System.Windows.Forms.ComboBox
    Friend WithEvents chkFanClosed2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupFanPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' lblFanOpPoint is a TextBox, not a Label, so the user can edit its text unless its ReadOnly
    ''' property is set.
    ''' </summary>
    Friend WithEvents lblFanOpPoint As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TabFans is a second TabControl, and TabPage1 to TabPage3 are declared alongside the three
    ''' graph fields. Which page holds which graph is decided where the controls are added, not by
    ''' this declaration order.
    ''' </summary>
    Friend WithEvents TabFans As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The three graph fields are Super2d3dGraphLibrary types (stubs/Super2d3dGraphLibrary).
    ''' </summary>
    Friend WithEvents GraphPressure As Super2d3dGraphLibrary.Super2d3dGraph
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GraphEfficiency As Super2d3dGraphLibrary.Super2d3dGraph
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GraphPower As Super2d3dGraphLibrary.Super2d3dGraph
    ''' <summary>
    ''' frmHeat is a TabPage. The text boxes and labels declared after it belong to it only if they
    ''' are added to its Controls collection or to a container on it.
    ''' </summary>
    Friend WithEvents frmHeat As System.Windows.Forms.TabPage
    Friend WithEvents txtMOUT As System.Windows.Forms.TextBox
    Friend WithEvents txtMIN As System.Windows.Forms.TextBox
    Friend WithEvents lbuELEV2 As System.Windows.Forms.Label
    Friend WithEvents lbuSL As System.Windows.Forms.Label
    Friend WithEvents lbuSS As System.Windows.Forms.Label
    Friend WithEvents lbuTemp6 As System.Windows.Forms.Label
    Friend WithEvents lbuTemp2 As System.Windows.Forms.Label
    Friend WithEvents lbuTemp3 As System.Windows.Forms.Label
    Friend WithEvents lbuELEV1 As System.Windows.Forms.Label
    Friend WithEvents lbuTemp5 As System.Windows.Forms.Label
    Friend WithEvents lbuTemp1 As System.Windows.Forms.Label
    Friend WithEvents lbuTemp4 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents HSLOut As System.Windows.Forms.TextBox
    Friend WithEvents HSSOut As System.Windows.Forms.TextBox
    Friend WithEvents HRHOut As System.Windows.Forms.TextBox
    Friend WithEvents HDBOut As System.Windows.Forms.TextBox
    Friend WithEvents HWBOut As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents HRHIn As System.Windows.Forms.TextBox
    Friend WithEvents HVRTOut As System.Windows.Forms.TextBox
    Friend WithEvents HZ2 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents HZ1 As System.Windows.Forms.TextBox
    Friend WithEvents HVRTIn As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents HWBIn As System.Windows.Forms.TextBox
    Friend WithEvents HDBIn As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents HRT2 As System.Windows.Forms.TextBox
    Friend WithEvents HRT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HRA2 As System.Windows.Forms.TextBox
    Friend WithEvents lbuTD As System.Windows.Forms.Label
    Friend WithEvents TxtTD As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbuRSH As System.Windows.Forms.Label
    Friend WithEvents lbuRC As System.Windows.Forms.Label
    Friend WithEvents lbuRD As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents HWF As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents HRA1 As System.Windows.Forms.TextBox
    Friend WithEvents HRD As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents HRC As System.Windows.Forms.TextBox
    Friend WithEvents HRS As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupHotCold is a Panel rather than a GroupBox, unlike GroupPanelHeatCalc2 below, so it
    ''' draws no caption text.
    ''' </summary>
    Friend WithEvents GroupHotCold As System.Windows.Forms.Panel
    Friend WithEvents chkHeatActive As System.Windows.Forms.CheckBox
    Friend WithEvents cmdHeat As System.Windows.Forms.Button
    Friend WithEvents cmbHeatPreset As System.Windows.Forms.ComboBox
    Friend WithEvents LbuDPPM As System.Windows.Forms.Label
    Friend WithEvents HDE As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LbuLT As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnHeatCalc As System.Windows.Forms.Button
    Friend WithEvents HLTH As System.Windows.Forms.TextBox
    Friend WithEvents lbuOX As System.Windows.Forms.Label
    Friend WithEvents lbuLH As System.Windows.Forms.Label
    Friend WithEvents lbuML As System.Windows.Forms.Label
    Friend WithEvents lbuDE As System.Windows.Forms.Label
    Friend WithEvents lbuMP As System.Windows.Forms.Label
    Friend WithEvents lbuPH As System.Windows.Forms.Label
    Friend WithEvents lbuLIH As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents HDH As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents HMP As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents HPH As System.Windows.Forms.TextBox
    Friend WithEvents HLH As System.Windows.Forms.TextBox
    Friend WithEvents HOX As System.Windows.Forms.TextBox
    Friend WithEvents HFR As System.Windows.Forms.TextBox
    Friend WithEvents HML As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' frmContam is a TabPage. Its check boxes and text boxes are declared together with
    ''' GroupSmoke1 and GroupSmoke2, but their placement is set where the controls are added.
    ''' </summary>
    Friend WithEvents frmContam As System.Windows.Forms.TabPage
    Friend WithEvents GroupSmoke2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkReportFresh As System.Windows.Forms.CheckBox
    Friend WithEvents chkReportSmoke As System.Windows.Forms.CheckBox
    Friend WithEvents GroupSmoke1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkContam As System.Windows.Forms.CheckBox
    Friend WithEvents TxtSmoke As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents frmInfo As System.Windows.Forms.TabPage
    Friend WithEvents btnCopyClip As System.Windows.Forms.Button
    Friend WithEvents frmRecords As System.Windows.Forms.TabPage
    ''' <summary>
    ''' GroupNotes is a RichTextBox. Its Text property returns plain text only, while Rtf carries
    ''' formatting, so reading or saving only Text drops any formatting in the notes.
    ''' </summary>
    Friend WithEvents GroupNotes As System.Windows.Forms.RichTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnSim As System.Windows.Forms.Button
    Friend WithEvents cmdCANCEL As System.Windows.Forms.Button
    ''' <summary>
    ''' This field has the same name as the System.Windows.Forms.ImageList type. Inside this class
    ''' the bare name ImageList resolves to the field, which is why the type is written fully
    ''' qualified here and must be wherever it is used in the class.
    ''' </summary>
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents HFixW As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HFixD As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LbuHLD As System.Windows.Forms.Label
    Friend WithEvents HLD As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupPanelHeatCalc2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkOrifice As System.Windows.Forms.CheckBox
    Friend WithEvents lbuOrifice As System.Windows.Forms.Label
    Friend WithEvents txtOrifice As System.Windows.Forms.TextBox
    Friend WithEvents GrpFire As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFuelBurn As System.Windows.Forms.TextBox
    Friend WithEvents btnFireSim As System.Windows.Forms.Button
    Friend WithEvents ChkFire As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbFireType As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' txtFireStep, txtFireStop and txtFireStart are NumericUpDown controls, not TextBoxes. Their
    ''' Value is a Decimal limited to Minimum through Maximum, and assigning an out-of-range Value
    ''' from code throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents txtFireStep As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFireStop As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFireStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' RBCombineShow and RBIndividualShow form one exclusive pair only if they sit in the same
    ''' parent container.
    ''' </summary>
    Friend WithEvents RBCombineShow As System.Windows.Forms.RadioButton
    Friend WithEvents RBIndividualShow As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' MenuStrip1 is typed MenuStripEx (002's VentsimUI.MenuStripEx) rather than the stock MenuStrip.
    ''' </summary>
    Friend WithEvents MenuStrip1 As VentsimUI.MenuStripEx
    ''' <summary>
    ''' ToolStripMenuItem fields are items in MenuStrip1's item collections, not child controls.
    ''' They never appear in the form's Controls collection and are reached through the menu's Items
    ''' and DropDownItems.
    ''' </summary>
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetFixedFlowResistanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterPressureSurveyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterBarometricSurveyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateImageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripSeparator entries only draw a divider between menu items and carry no command.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ApplyGradientSlopeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplyAgeingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ChkFixQR, lbuQfix3 and TxtFixFlowR are declared after the menu items, but declaration order
    ''' has no effect on layout.
    ''' </summary>
    Friend WithEvents ChkFixQR As System.Windows.Forms.CheckBox
    Friend WithEvents lbuQfix3 As System.Windows.Forms.Label
    Friend WithEvents TxtFixFlowR As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnRecommendFan As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LbuAreaO As System.Windows.Forms.Label
    Friend WithEvents txtObstruction As System.Windows.Forms.TextBox
    Friend WithEvents SetFixedFlowOrificeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnClearNotes As System.Windows.Forms.Button
    Friend WithEvents btnRecommend As System.Windows.Forms.Button
    Friend WithEvents LbuExp As System.Windows.Forms.Label
    Friend WithEvents txtExplosive As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents LbuTimeRegen As System.Windows.Forms.Label
    Friend WithEvents TxtTimeRegen As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents LbuVolumeRegen As System.Windows.Forms.Label
    Friend WithEvents TxtVolumeRegen As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtDispersionRate As System.Windows.Forms.TextBox
    Friend WithEvents cmbDispersion As System.Windows.Forms.ComboBox
    Friend WithEvents lblContamUnit As System.Windows.Forms.Label
    Friend WithEvents cmdTunnel As System.Windows.Forms.Button
    Friend WithEvents LbuLT2 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents HLLT As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdResetRock As System.Windows.Forms.Button
    Friend WithEvents cmbRockPreset As System.Windows.Forms.ComboBox
    Friend WithEvents cmdRockType As System.Windows.Forms.Button
    Friend WithEvents LblUtime As System.Windows.Forms.Label
    Friend WithEvents txtReleaseTime As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RBSmokeExplosive, RBSmokeTime, RBSmokeLinearDecay and RBSmokeLogDecay are exclusive by
    ''' container. If all four share one parent, they form a single choice rather than two
    ''' independent pairs.
    ''' </summary>
    Friend WithEvents RBSmokeExplosive As System.Windows.Forms.RadioButton
    Friend WithEvents RBSmokeTime As System.Windows.Forms.RadioButton
    Friend WithEvents cmbTunnel As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RBSmokeLinearDecay As System.Windows.Forms.RadioButton
    Friend WithEvents RBSmokeLogDecay As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' ChkExclude and ChkGroup are ordinary CheckBoxes. Their CheckState can be Indeterminate only
    ''' if ThreeState is enabled.
    ''' </summary>
    Friend WithEvents ChkExclude As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGroup As System.Windows.Forms.CheckBox
    Friend WithEvents VentDuctToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lbuAdvanced As System.Windows.Forms.Label
    Friend WithEvents txtAdvance As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label38 is the last designer control field. The fields below are plain Dim or Public fields
    ''' and are not WithEvents.
    ''' </summary>
    Friend WithEvents Label38 As System.Windows.Forms.Label

    ''' <summary>
    ''' Class-level Dim fields are Private. These arrays are declared without bounds, so they are
    ''' Nothing until assigned, and indexing them or reading Length before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim shockTypes() As String
    Dim krTypes() As String
    Dim fcTypes() As String

    ''' <summary>
    ''' These TypeStringValues arrays follow the same rule: each is Nothing until an array is
    ''' assigned, so any code reading them must run after that assignment.
    ''' </summary>
    Dim fanCodes() As TypeStringValues
    Dim fanModels() As TypeStringValues
    Dim fanTypes() As TypeStringValues
    Dim fan2Types() As TypeStringValues

    ''' <summary>
    ''' These Color fields are Public, so code outside the class can set them. Color is a structure,
    ''' and until one is assigned it holds Color.Empty, which is fully transparent rather than
    ''' black.
    ''' </summary>
    Public dataUnChanged As Color
    Public dataChanged As Color
    Public dataNormalBack As Color
    Public dataGreyFront As Color
    Public dataGreyBack As Color

    ''' <summary>
    ''' formLoaded is Public and starts False. Any code that checks it sees False until something
    ''' explicitly sets it to True.
    ''' </summary>
    Public formLoaded As Boolean
    ''' <summary>
    ''' editSelection starts at 0 and editSelectionArray starts as Nothing. Code that reads the
    ''' array has to handle Nothing as well as an empty array.
    ''' </summary>
    Public editSelection As Integer
    Public editSelectionArray() As Integer
    ''' <summary>
    ''' editPos is a Single, so it holds about seven significant decimal digits. Values that need
    ''' more precision lose their low digits when stored here.
    ''' </summary>
    Public editPos As Single
    ''' <summary>
    ''' BSupressCheck is Private and starts False, so nothing is suppressed by it until code sets
    ''' it.
    ''' </summary>
    Dim BSupressCheck As Boolean
    ''' <summary>
    ''' In Visual Basic .NET, the As Boolean clause applies to every name in the list, so bRecord
    ''' and bNotes are both Boolean and both start False.
    ''' </summary>
    Dim bRecord, bNotes As Boolean
    ''' <summary>
    ''' BChangedData and BUpdated are Private Booleans that start False. Each new instance of the
    ''' form starts with its own False copies, because the fields are instance fields, not Shared.
    ''' </summary>
    Dim BChangedData As Boolean
    Dim BUpdated As Boolean

    ''' <summary>
    ''' BNoResize and BSimEditAccess start False and are reachable only from inside this class.
    ''' </summary>
    Dim BNoResize As Boolean
    Dim BSimEditAccess As Boolean
    ''' <summary>
    ''' bFan, bHeat and bContam are all Boolean through the shared As clause and start False for
    ''' each new instance of the form.
    ''' </summary>
    Dim bFan, bHeat, bContam As Boolean
End Class
