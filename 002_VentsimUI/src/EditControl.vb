Option Explicit On
Imports System.ComponentModel
Imports Patch

Imports VentsimNoteForms
Imports VentsimCamera
Imports VentsimObjects.VentsimSpace
Imports VentsimObjects.VentsimRock
Imports VentsimGraph
Imports VentsimData
Imports VentsimSimulation
Imports VentsimSimulation.SimulationFunctions
Imports VentsimObjects.VentsimJinsui
Imports System.Windows.Forms.DataVisualization.Charting
Imports DevExpress.Utils.Menu
Imports VentsimObjects
Imports VentsimObjects.VentsimFan
Imports VentDuct
Imports RecommendFan.RecommendFanInterface
Imports VentsimObjects.VentsimHVAC
Imports VentsimConnect
Imports Patch.PatchN
Imports NLog
Imports DevExpress.Utils.CustomDrawPaint


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class EditControl
    Inherits System.Windows.Forms.UserControl
    Implements IVentSimEditPropertiesDisplay

    ''' <summary>
    ''' Starts as Nothing until assigned. ToolTip1, the two ImageList fields and the two
    ''' BackgroundWorker fields are components, not controls, so they can never sit in a Controls
    ''' collection. A component added to an IContainer is disposed when that container is disposed.
    ''' A component that was never added to one is disposed by neither the container nor the control
    ''' tree.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' With WithEvents, any Handles clause on a field attaches when the field is assigned.
    ''' Reassigning or clearing the field detaches those handlers from the old object, so replacing
    ''' a control at run time moves its handlers to the new one.
    ''' </summary>
    Friend WithEvents lbuLIH As Label
    ''' <summary>
    ''' A Label cannot take focus. When its Text holds a mnemonic such as an ampersand before a
    ''' letter, pressing that key moves focus to the next control in tab order, not to the label.
    ''' </summary>
    Friend WithEvents lbuSeconds4 As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents lbuSeconds5 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents lblReleaseDelay As Label
    ''' <summary>
    ''' RBSteady, RBSmokeLogDecay, RBSmokeLinearDecay and RBSmokeTime clear one another only when
    ''' AutoCheck is on and they share one parent container; the order of these declarations plays
    ''' no part. Setting Checked to True in code clears the checked sibling. CheckedChanged then
    ''' fires on both the newly checked button and the cleared one.
    ''' </summary>
    Friend WithEvents RBSteady As RadioButton
    ''' <summary>
    ''' A ToolTip keeps one text per control, assigned through SetToolTip. Passing Nothing or an
    ''' empty string removes that control's tip. No tips appear while Active is False.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents RBSmokeLogDecay As RadioButton
    ''' <summary>
    ''' Double.TryParse follows the current culture by default and allows group separators. Under a
    ''' culture whose group separator is a dot, such as German, the text 1.5 parses as 15, not one
    ''' and a half. Passing CultureInfo.InvariantCulture makes it parse as 1.5.
    ''' </summary>
    Friend WithEvents txtBlastDelay As TextBox
    Friend WithEvents RBSmokeLinearDecay As RadioButton
    Friend WithEvents RBSmokeTime As RadioButton
    ''' <summary>
    ''' Assigning Text in code raises TextChanged just as typing does. Any handler attached through
    ''' Handles on a box like this therefore also runs while values are being loaded into it.
    ''' </summary>
    Friend WithEvents txtReleaseTime As TextBox
    Friend WithEvents grpExpOptions As GroupBox
    Friend WithEvents Label16 As Label
    ''' <summary>
    ''' This is typed as TextBox despite the lbl prefix, so it behaves as an editable TextBox unless
    ''' ReadOnly is set.
    ''' </summary>
    Friend WithEvents lblUndilultedExp As TextBox
    ''' <summary>
    ''' Val ignores culture and reads only up to the first character it cannot use. For example,
    ''' Val("12.5 m") gives 12.5 and Val("1,5") gives 1. Double.TryParse instead rejects trailing
    ''' text and honours the current culture.
    ''' </summary>
    Friend WithEvents txtDispersionRate As TextBox
    Friend WithEvents txtExplosive As TextBox
    ''' <summary>
    ''' While nothing is chosen, SelectedIndex is -1 and SelectedItem is Nothing, and setting
    ''' SelectedIndex in code raises SelectedIndexChanged. With DropDownStyle left at DropDown, a
    ''' user can type text that matches no item. SelectedIndex then stays -1 even though Text is not
    ''' empty.
    ''' </summary>
    Friend WithEvents cmbDispersion As ComboBox
    Friend WithEvents LbuExp As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label14 As Label
    ''' <summary>
    ''' Setting Checked in code raises CheckedChanged exactly as a click does. When ThreeState is
    ''' on, CheckState can be Indeterminate while Checked still reads True.
    ''' </summary>
    Friend WithEvents chkReportFresh As CheckBox
    Friend WithEvents chkReportSmoke As CheckBox
    Friend WithEvents GroupSmoke2 As GroupBox
    ''' <summary>
    ''' A DataGridView column belongs to at most one grid, and adding the same instance to a second
    ''' grid throws InvalidOperationException. Cells in a text column hold Object values, which can
    ''' be Nothing or DBNull, so they need a check before being read as strings.
    ''' </summary>
    Friend WithEvents clnGasUnit As DataGridViewTextBoxColumn
    Friend WithEvents btnRemovePoints As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label26 As Label
    Friend WithEvents HFR As TextBox
    Friend WithEvents HPH As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents HMP As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents HDH As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents HLTH As TextBox
    Friend WithEvents LbuLT As Label
    Friend WithEvents lbuMP As Label
    Friend WithEvents lbuPH As Label
    Friend WithEvents lbuLH As Label
    Friend WithEvents lbuDE As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents lbuML As Label
    Friend WithEvents Label8 As Label
    ''' <summary>
    ''' Despite the frm prefix, this is a TabPage, not a Form. A control on a tab page that is not
    ''' selected reads Visible as False even after being set True, because the getter also checks
    ''' every parent. Visible therefore cannot be read back to recover the state that was set.
    ''' </summary>
    Friend WithEvents frmContam As TabPage
    Friend WithEvents GroupSmoke1 As GroupBox
    Friend WithEvents lblDustUnit As Label
    Friend WithEvents TxtDust As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents lblContamUnit As Label
    Friend WithEvents TxtSmoke As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Panel6 As Panel
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the Image it held before. A Bitmap
    ''' created for each assignment stays alive until it is disposed separately or collected.
    ''' </summary>
    Friend WithEvents contamOnOff As PictureBox
    Friend WithEvents ChkContaminants As CheckBox
    Friend WithEvents Label64 As Label
    Friend WithEvents lbuOX As Label
    Friend WithEvents cmbBurnList1 As ComboBoxSeperator
    Friend WithEvents clnGasValue As DataGridViewTextBoxColumn
    Friend WithEvents clnGasName As DataGridViewTextBoxColumn
    ''' <summary>
    ''' When AllowUserToOrderColumns lets users drag headers, screen order follows DisplayIndex.
    ''' That can then differ from each column's Index in the Columns collection.
    ''' </summary>
    Friend WithEvents DataGridGas As DataGridView
    ''' <summary>
    ''' Clicking a check box cell leaves the new value uncommitted until the cell loses focus or
    ''' CommitEdit is called. CellValueChanged therefore does not fire at the click. Calling
    ''' CommitEdit from CurrentCellDirtyStateChanged makes it fire at once.
    ''' </summary>
    Friend WithEvents clnGasFixed As DataGridViewCheckBoxColumn
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents chkGasActive As CheckBox
    Friend WithEvents Label24 As Label
    Friend WithEvents chkGasLinear As CheckBox
    Friend WithEvents cmbGas As ComboBoxSeperator
    Friend WithEvents txtLinearGasFlow As TextBox
    Friend WithEvents frmGas As TabPage
    Friend WithEvents chkHeatActive As CheckBox
    Friend WithEvents cmbHeatPreset As ComboBoxSeperator
    Friend WithEvents btnHeatCalc As Button
    Friend WithEvents HRC As TextBox
    Friend WithEvents TxtTD As TextBox
    Friend WithEvents HRD As TextBox
    Friend WithEvents btnResetRock As Button
    Friend WithEvents cmbRockPreset As ComboBoxSeperator
    Friend WithEvents Label31 As Label
    Friend WithEvents HRS As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label5 As Label
    ''' <summary>
    ''' Disabling a GroupBox makes every child report Enabled as False without changing the child's
    ''' own setting. Each child's setting takes effect again once the box is re-enabled.
    ''' </summary>
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnRemoveFixed As Button
    Friend WithEvents txtAdvance As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents HFixW As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents HFixD As TextBox
    Friend WithEvents HDE As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents lbuAdvanced As Label
    Friend WithEvents LbuDPPM As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents lbuTD As Label
    Friend WithEvents lbuRD As Label
    Friend WithEvents lbuRC As Label
    Friend WithEvents lbuRSH As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents btnRemoveSurface As Button
    Friend WithEvents Label53 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents cmdWetnessFraction As Button
    Friend WithEvents Label48 As Label
    ''' <summary>
    ''' DateTimePicker.Value throws ArgumentOutOfRangeException outside MinDate to MaxDate. Dates
    ''' loaded into this picker and ageInPicker need the same range check.
    ''' </summary>
    Friend WithEvents ageOutPicker As DateTimePicker
    Friend WithEvents ageInPicker As DateTimePicker
    Friend WithEvents HRS2 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents HRS1 As TextBox
    Friend WithEvents cmbwetness As ComboBoxSeperator
    Friend WithEvents HWF As TextBox
    Friend WithEvents HRA2 As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents HRT2 As TextBox
    Friend WithEvents HRA1 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents HRT1 As TextBox
    Friend WithEvents lblBurnUnit As Label
    ''' <summary>
    ''' Despite the Group prefix, this is a Panel, not a GroupBox. It draws no caption, and by
    ''' default no frame.
    ''' </summary>
    Friend WithEvents GroupHotCold As Panel
    Friend WithEvents lblBurnRate As Label
    Friend WithEvents HML As TextBox
    Friend WithEvents HLD As TextBox
    Friend WithEvents HOX As TextBox
    Friend WithEvents LbuLT2 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents LbuHLD As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents btnRemoveLinear As Button
    Friend WithEvents HLLT As TextBox
    Friend WithEvents HLH As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents CreateImageToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents mnuEdit As MenuStripEx
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Despite its name, this is a ToolStripSeparator, as are ToolStripMenuItem1, 2, 3, 4 and 7. A
    ''' separator cannot be selected and only draws a divider between the items around it.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem5 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VentDuctToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripMenuItem toggles its own Checked state on click only when CheckOnClick is set.
    ''' Setting Enabled to False stops Click while leaving the item visible in the menu.
    ''' </summary>
    Friend WithEvents HeatCalculatorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents SetFixedFlowResistanceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetFixedFlowOrificeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents EnterPressureSurveyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnterBarometricSurveyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents ApplyGradientSlopeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ApplyAgeingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents ConvertFixedResistanceToFrictionFactorsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FixedResistanceToKFactorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LinearResistanceToKFactorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PQResistanceToKFactorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripSeparator
    Friend WithEvents SetConversionResistanceLimitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetResistanceTypeToAutoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShrinkToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LockToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' This shares the mnu prefix with mnuEdit, but it is a single ToolStripMenuItem, while mnuEdit
    ''' is a MenuStripEx.
    ''' </summary>
    Friend WithEvents mnuCamera As ToolStripMenuItem
    Friend WithEvents Panel3 As Panel
    Friend WithEvents tabVentlog As TabPage
    Friend WithEvents Label7 As Label
    Friend WithEvents btnClearNotes As Button
    Friend WithEvents PictureBox1 As PictureBox
    ''' <summary>
    ''' Despite the Group prefix, this is a RichTextBox. Text holds plain characters only, so
    ''' assigning Text discards any formatting, while Rtf carries the formatting. Assigning Rtf a
    ''' string that is not valid RTF throws ArgumentException.
    ''' </summary>
    Friend WithEvents GroupNotes As RichTextBox
    Friend WithEvents frmRecords As TabPage
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents txtRadonSetC As TextBox
    Friend WithEvents txtRadonEmission As TextBox
    Friend WithEvents Label57 As Label
    Friend WithEvents lblRadC2 As Label
    Friend WithEvents grpRadon As GroupBox
    Friend WithEvents lblExposure As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents lblWL As Label
    Friend WithEvents lblRadC As Label
    Friend WithEvents txtRadonWLSim As TextBox
    Friend WithEvents txtRadonCSim As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents tabRadon As TabPage
    Friend WithEvents chkSimRadon As CheckBox
    Friend WithEvents lblRadWLSet As Label
    Friend WithEvents lblRadEm As Label
    Friend WithEvents txtRadonSetWL As TextBox
    Friend WithEvents txtRadonAdd As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents lblRadAdd As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents lblBlastPressure As Label
    Friend WithEvents txtBlastPressure As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents lblStatusVentFire As Label
    Friend WithEvents btnGraphItem As Button
    Friend WithEvents pictVentFireOnOff As PictureBox
    Friend WithEvents chkFireEvent As CheckBox
    Friend WithEvents grpGasExplosion As GroupBox
    Friend WithEvents btnDeleteVentfire As Button
    Friend WithEvents cmbFireEvent As ComboBoxSeperator
    Friend WithEvents GroupBox10 As GroupBox
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected. In a multiple-selection mode it reports only
    ''' the lowest selected index, and SelectedIndices lists them all.
    ''' </summary>
    Friend WithEvents EventList As ListBox
    Friend WithEvents btnAddEvent As Button
    Friend WithEvents chkMonitor As CheckBox
    Friend WithEvents btnEditPresetVentfire As Button
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents GrpFire As GroupBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents tabDynamic As TabPage
    Friend WithEvents chkWallRight As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LbuPercentage As Label
    Friend WithEvents chkWallTop As CheckBox
    Friend WithEvents txtBackfill As TextBox
    Friend WithEvents chkWallFloor As CheckBox
    Friend WithEvents chkWallLeft As CheckBox
    Friend WithEvents cmdTunnel As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents txtQuantity As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents LbuAreaO As Label
    Friend WithEvents txtObstruction As TextBox
    Friend WithEvents cmbTunnel As ComboBoxSeperator
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal. Setting it outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException, so clamp values from the model before assigning them here, and
    ''' to the other NumericUpDown fields.
    ''' </summary>
    Friend WithEvents nmAirways As NumericUpDown
    Friend WithEvents TxtPressure As TextBox
    Friend WithEvents cmbShape As ComboBoxSeperator
    Friend WithEvents lblHeight As Label
    Friend WithEvents lblWidth As Label
    Friend WithEvents txtHeight As TextBox
    Friend WithEvents chkPQL As CheckBox
    Friend WithEvents txtPQQ As TextBox
    Friend WithEvents TxtPQP As TextBox
    Friend WithEvents lblFP2 As Label
    Friend WithEvents txtWidth As TextBox
    Friend WithEvents st24 As PictureBox
    Friend WithEvents st23 As PictureBox
    Friend WithEvents st22 As PictureBox
    Friend WithEvents st21 As PictureBox
    Friend WithEvents st20 As PictureBox
    Friend WithEvents st19 As PictureBox
    Friend WithEvents st18 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents st17 As PictureBox
    Friend WithEvents st16 As PictureBox
    Friend WithEvents st15 As PictureBox
    Friend WithEvents st14 As PictureBox
    Friend WithEvents st13 As PictureBox
    Friend WithEvents btnCopyStages As Button
    Friend WithEvents st12 As PictureBox
    Friend WithEvents st11 As PictureBox
    Friend WithEvents st10 As PictureBox
    Friend WithEvents st9 As PictureBox
    Friend WithEvents st8 As PictureBox
    Friend WithEvents st7 As PictureBox
    Friend WithEvents st6 As PictureBox
    Friend WithEvents st5 As PictureBox
    Friend WithEvents st3 As PictureBox
    ''' <summary>
    ''' st1 to st32 are 32 separate fields, not an array, and their declaration order does not
    ''' follow their numbers. Code that walks them by number has to name each one or look it up by
    ''' control Name.
    ''' </summary>
    Friend WithEvents panelStage As Panel
    Friend WithEvents st4 As PictureBox
    Friend WithEvents st2 As PictureBox
    Friend WithEvents st1 As PictureBox
    Friend WithEvents btnSetStages As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents btnEditFavorites As Button
    Friend WithEvents cmbExtendedData As ComboBoxSeperator
    Friend WithEvents btnDeleteExtended As Button
    Friend WithEvents txtTo As TextBox
    Friend WithEvents txtFrom As TextBox
    Friend WithEvents HUnique As TextBox
    Friend WithEvents LblName As Label
    Friend WithEvents txtIndexMain As TextBox
    Friend WithEvents txtName As TextBox
    Friend WithEvents lblExtended As Label
    Friend WithEvents lbuArea As Label
    Friend WithEvents txtArea As TextBox
    Friend WithEvents lbuLength1 As Label
    Friend WithEvents lbuHeight As Label
    Friend WithEvents lblPQL As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents btnRemoveF As Button
    Friend WithEvents btnRESETShock As Button
    Friend WithEvents btnResetR As Button
    Friend WithEvents txtCalcR As TextBox
    Friend WithEvents lblRorF As Label
    Friend WithEvents chkKDensityAdjust As CheckBox
    Friend WithEvents btnRecommend As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents btnShockRecalc As Button
    Friend WithEvents chkRDensityAdjust As CheckBox
    Friend WithEvents lbuK As Label
    Friend WithEvents txtK As TextBox
    Friend WithEvents cmbShock As ComboBoxSeperator
    Friend WithEvents cmbK As ComboBoxSeperator
    Friend WithEvents cmbR As ComboBoxSeperator
    Friend WithEvents txtShock As TextBox
    Friend WithEvents txtResistance As TextBox
    Friend WithEvents lbuShock As Label
    Friend WithEvents lbuR As Label
    ''' <summary>
    ''' This and LblFanInfo2 are typed as TextBox, not Label.
    ''' </summary>
    Friend WithEvents lblFanInfo1 As TextBox
    Friend WithEvents LblFanInfo2 As TextBox
    ''' <summary>
    ''' Setting a TabPage's Visible does not hide its tab header. A page leaves the header row only
    ''' when removed from TabPages. Removal does not dispose the page, so its controls remain intact
    ''' if the page is inserted again. SelectedIndex reads -1 while the control holds no pages.
    ''' </summary>
    Friend WithEvents EditTab As TabControl
    Friend WithEvents frmAirway As TabPage
    Friend WithEvents grpOptions As GroupBox
    Friend WithEvents chkFixLength As CheckBox
    Friend WithEvents txtLength As TextBox
    Friend WithEvents chkShowData As CheckBox
    Friend WithEvents TxtGradient As TextBox
    Friend WithEvents chkGradient As CheckBox
    Friend WithEvents lbuGrad As Label
    Friend WithEvents ChkGroup As CheckBox
    Friend WithEvents ChkExclude As CheckBox
    Friend WithEvents chkOrifice As CheckBox
    Friend WithEvents lbuOrifice As Label
    Friend WithEvents txtOrifice As TextBox
    Friend WithEvents chkEvase As CheckBox
    Friend WithEvents lbuEvaseOut As Label
    Friend WithEvents cmbPrimary As ComboBoxSeperator
    Friend WithEvents cmbSecondary As ComboBoxSeperator
    Friend WithEvents txtEvaseArea As TextBox
    Friend WithEvents cmbAirType As ComboBoxSeperator
    Friend WithEvents chkSurfaceEntry As CheckBox
    Friend WithEvents chkRestrictReverse As CheckBox
    Friend WithEvents chkAirwayAllowOpen As CheckBox
    Friend WithEvents lbuL As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtPQL As TextBox
    Friend WithEvents lbuQ2 As Label
    Friend WithEvents frmInfo As TabPage
    Friend WithEvents btnCopyClip As Button
    Friend WithEvents GroupPanelHeatCalc2 As GroupBox
    Friend WithEvents Label58 As Label
    Friend WithEvents lbuInfoQ As Label
    Friend WithEvents txtInfoQ As TextBox
    Friend WithEvents Label52 As Label
    Friend WithEvents lbuInfoP As Label
    Friend WithEvents txtInfoP As TextBox
    Friend WithEvents lbukw As Label
    Friend WithEvents txtTotalPower As TextBox
    Friend WithEvents txtMOUT As TextBox
    Friend WithEvents txtMIN As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents lbuELEV2 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents lbuSL As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents lbuSS As Label
    Friend WithEvents HDBIn As TextBox
    Friend WithEvents lbuTemp6 As Label
    Friend WithEvents HWBIn As TextBox
    Friend WithEvents lbuTemp2 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents lbuTemp3 As Label
    Friend WithEvents HVRTIn As TextBox
    Friend WithEvents lbuELEV1 As Label
    Friend WithEvents HZ1 As TextBox
    Friend WithEvents lbuTemp5 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents lbuTemp1 As Label
    Friend WithEvents HZ2 As TextBox
    Friend WithEvents lbuTemp4 As Label
    Friend WithEvents HVRTOut As TextBox
    Friend WithEvents HRHIn As TextBox
    Friend WithEvents HSLOut As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents HSSOut As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents HRHOut As TextBox
    Friend WithEvents HWBOut As TextBox
    Friend WithEvents HDBOut As TextBox
    Friend WithEvents GroupBox12 As GroupBox
    ''' <summary>
    ''' VB identifiers ignore case, so the mixed Txt and txt prefixes on the six coordinate boxes
    ''' mean nothing to the compiler.
    ''' </summary>
    Friend WithEvents TxtFromX As TextBox
    Friend WithEvents LblTo As Label
    Friend WithEvents TxtFromZ As TextBox
    Friend WithEvents txtToX As TextBox
    Friend WithEvents LblFrom As Label
    Friend WithEvents txtToZ As TextBox
    Friend WithEvents TxtFromY As TextBox
    Friend WithEvents txtToY As TextBox
    Friend WithEvents frmFan As TabPage
    Friend WithEvents cmbSingleCombined As ComboBox
    Friend WithEvents TabFans As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    ''' <summary>
    ''' Assigning SplitterDistance a value that would shrink either panel below Panel1MinSize or
    ''' Panel2MinSize throws. Code that resizes this container needs its new size in place before it
    ''' moves the splitter.
    ''' </summary>
    Friend WithEvents SplitContainer2 As SplitContainer
    ''' <summary>
    ''' Despite the grp prefix, this is a Panel, not a GroupBox, like GroupHotCold.
    ''' </summary>
    Friend WithEvents grpFanOptions As Panel
    Friend WithEvents cmbFanParaSeries As ComboBox
    Friend WithEvents cmbFTP As ComboBox
    Friend WithEvents btnEdit As Button
    Friend WithEvents GroupBoxFan As GroupBox
    Friend WithEvents txtRpm As TextBox
    Friend WithEvents comboFan As ComboBoxSeperator
    Friend WithEvents chkFanRev As CheckBox
    Friend WithEvents chkFan As CheckBox
    Friend WithEvents cmbSubFans As ComboBoxSeperator
    ''' <summary>
    ''' Value is a Decimal, and CInt rounds halves to even: 2.5 becomes 2 and 3.5 becomes 4.
    ''' Decimal.ToInt32 drops the fraction instead, turning 2.5 into 2 and 3.5 into 3.
    ''' </summary>
    Friend WithEvents nmNumberFans As NumericUpDown
    Friend WithEvents btnRemoveFan As Button
    Friend WithEvents grpFanFixed As GroupBox
    Friend WithEvents LbuPwr As Label
    Friend WithEvents TxtFixPower As TextBox
    Friend WithEvents ChkFixPower As CheckBox
    Friend WithEvents lbuP2 As Label
    Friend WithEvents txtFixPressure As TextBox
    Friend WithEvents chkFixP As CheckBox
    Friend WithEvents ChkFixQR As CheckBox
    Friend WithEvents txtFixFlow As TextBox
    ''' <summary>
    ''' This is typed as Label despite the btn prefix, so it has no Button members such as
    ''' PerformClick and cannot serve as AcceptButton.
    ''' </summary>
    Friend WithEvents btnConvert2Orifice As Label
    Friend WithEvents chkFixQA As CheckBox
    Friend WithEvents btnRecommendFan As Button
    Friend WithEvents PanelFanOnOff As Panel
    Friend WithEvents btnFlip As Button
    Friend WithEvents chkFanFixTurnedOn As CheckBox
    Friend WithEvents lblFanStatus As Label
    Friend WithEvents pictOnOff As PictureBox
    Friend WithEvents chkFanClose As CheckBox
    Friend WithEvents frmHeat As TabPage
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents btnClearBurn As Button
    Friend WithEvents txtFuelBurnLinear As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents txtFuelBurn As TextBox
    Friend WithEvents lblBurnUnitLinear As Label
    Friend WithEvents btnFuelEdit As Button
    ''' <summary>
    ''' Every image added is scaled to the list's ImageSize. For example, a 32 by 32 picture added
    ''' to a 16 by 16 list comes back at 16 by 16.
    ''' </summary>
    Friend WithEvents ImageListIcons As ImageList
    Friend WithEvents ImageList As ImageList
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents btnVentLogNewStation As Button
    Friend WithEvents btnVentLogRemoveStation As Button
    Friend WithEvents btnVentLogLinkStation As Button
    Friend WithEvents btnVentLogTable As Button
    Friend WithEvents btnVentLogGraph As Button
    Friend WithEvents btnVentlog As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents rtbVentlog As RichTextBox
    ''' <summary>
    ''' Click fires from PerformClick as well as from a mouse or keyboard press. Neither fires while
    ''' Enabled is False.
    ''' </summary>
    Friend WithEvents btnApply As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents cmdShock2 As HyperLinkStyleLabel
    Friend WithEvents cmdFriction2 As HyperLinkStyleLabel
    Friend WithEvents cmdResistance2 As HyperLinkStyleLabel
    Friend WithEvents cmdSecondary2 As HyperLinkStyleLabel
    Friend WithEvents cmdPrimary2 As HyperLinkStyleLabel
    Friend WithEvents cmdAirType2 As HyperLinkStyleLabel
    Friend WithEvents CmdHeat2 As HyperLinkStyleLabel
    Friend WithEvents cmdRockType2 As HyperLinkStyleLabel
    Friend WithEvents cmdGas2 As HyperLinkStyleLabel
    ''' <summary>
    ''' Points.AddXY appends to a series. Refilling a chart without first clearing Points leaves the
    ''' new values drawn after the old ones. Each of the three charts keeps its own Series
    ''' collection.
    ''' </summary>
    Friend WithEvents GraphPressure As DataVisualization.Charting.Chart
    Friend WithEvents GraphEfficiency As DataVisualization.Charting.Chart
    Friend WithEvents GraphPower As DataVisualization.Charting.Chart
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only over controls whose ContextMenuStrip property
    ''' refers to it. One strip can serve several controls, and SourceControl reports which one
    ''' opened it.
    ''' </summary>
    Friend WithEvents ChartMenuStrip As ContextMenuStrip
    Friend WithEvents RefreshToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditColoursToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChartBackgroundUpperColour As ToolStripMenuItem
    Friend WithEvents ChartBackgroundLowerColour As ToolStripMenuItem
    Friend WithEvents ChartDefaultColours As ToolStripMenuItem
    Friend WithEvents chkRefuge As CheckBox
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents chkAllowUseAsEscapeRoute As CheckBox
    Friend WithEvents btnClose As Button
    ''' <summary>
    ''' The items under this one bear the names of ChartColorPalette members such as Bright,
    ''' BrightPastel, Pastel, Excel, Light, EarthTones, SemiTransparent, Berry, Chocolate, Fire and
    ''' SeaGreen. Chart.Palette colours only series whose Color is unset, and a series given its own
    ''' Color keeps it.
    ''' </summary>
    Friend WithEvents ColorPalletToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DefaultToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BrightToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BrightPastelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PastelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LightToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EarthTonesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SemiTransparentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BerryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChocolateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FireToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SeaGreenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmbRegulator As ComboBoxSeperator
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtVel As TextBox
    Friend WithEvents PanelPQ As Panel
    Friend WithEvents PanelOrifice As Panel
    Friend WithEvents PanelRegulator As Panel
    Friend WithEvents cmdRegulator2 As HyperLinkStyleLabel
    ''' <summary>
    ''' Minimum and Maximum also bound typed input. A typed number above Maximum is replaced by
    ''' Maximum when the edit is validated, rather than raising an error.
    ''' </summary>
    Friend WithEvents nmRegulatorOpening As NumericUpDown
    Friend WithEvents lbuOpening As Label
    Friend WithEvents chkHeatPicture As PictureBox
    Friend WithEvents btnSim As Button
    Friend WithEvents tabConnect As TabPage
    Friend WithEvents EditDevicesTreeControl1 As VentsimConnect.EditDevicesTreeControl
    Friend WithEvents btnReset As Button
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents ChartAnnTemp As DataVisualization.Charting.Chart
    ''' <summary>
    ''' SelectedNode is Nothing until a node is chosen. Nodes.Find matches on each node's Name, not
    ''' its Text, and searches below the top level only when searchAllChildren is True.
    ''' </summary>
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents btnInternetFan As Button
    Friend WithEvents btnFixResReccommend As Button
    Friend WithEvents btnFixRegRecommend As Button
    Friend WithEvents SetFixedFlowRegulatorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents chkUseAsJetFan As CheckBox
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents btnTracks As Button
    Friend WithEvents HQFireTab As TabPage
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents btnDeleteVentfireHQ As Button
    Friend WithEvents cmbFireEventHQ As ComboBoxSeperator
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents chkRefugeHQ As CheckBox
    Friend WithEvents chkAllowUseEscapeRouteHQ As CheckBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents chkReportFreshHQ As CheckBox
    Friend WithEvents chkReportSmokeHQ As CheckBox
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents lblDustunitHQ As Label
    Friend WithEvents TxtDustHQ As TextBox
    Friend WithEvents Label61 As Label
    Friend WithEvents lblContamUnitHQ As Label
    Friend WithEvents TxtSmokeHQ As TextBox
    Friend WithEvents Label65 As Label
    Friend WithEvents GroupFilter As GroupBox
    Friend WithEvents Label66 As Label
    Friend WithEvents nmParallelFilters As NumericUpDown
    Friend WithEvents Label62 As Label
    Friend WithEvents cmbF As ComboBoxSeperator
    Friend WithEvents Label49 As Label
    Friend WithEvents cmdFilter2 As HyperLinkStyleLabel
    Friend WithEvents nmFilterClogging As NumericUpDown
    ''' <summary>
    ''' A BackgroundWorker raises DoWork on a thread-pool thread, so DoWork handlers must not touch
    ''' any control on this form. ProgressChanged and RunWorkerCompleted come back on the thread
    ''' that called RunWorkerAsync when that thread has a UI synchronization context.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Calling RunWorkerAsync while IsBusy is True throws InvalidOperationException, so each worker
    ''' runs one job at a time. CancelAsync throws unless WorkerSupportsCancellation is True, and
    ''' otherwise only sets CancellationPending, which DoWork must poll. An exception thrown in
    ''' DoWork arrives as e.Error in RunWorkerCompleted, and reading e.Result then throws.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnRemoveFilter As Button
    Friend WithEvents tabHVAC As TabPage
    Friend WithEvents HvacEditPage1 As HVACEditPage
    Friend WithEvents VentLogImageBox As PictureBox
    Friend WithEvents btnOKFloating As ButtonEx
    Friend WithEvents btnCancelFloating As ButtonEx
    Friend WithEvents cmbFixThresholdMethod As ComboBoxSeperator
    Friend WithEvents Label67 As Label
    Friend WithEvents cmbE As ComboBoxSeperator
    Friend WithEvents cmdExplosive2 As HyperLinkStyleLabel
    Friend WithEvents btnRemoveExplosive As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    ''' <summary>
    ''' The ControlCollection indexer by name searches only direct children. Controls.Find with
    ''' searchAllChildren True also searches nested containers. Both match Name without regard to
    ''' case, so st32 and ST32 find the same box.
    ''' </summary>
    Friend WithEvents st32 As PictureBox
    Friend WithEvents st31 As PictureBox
    Friend WithEvents st30 As PictureBox
    Friend WithEvents st29 As PictureBox
    Friend WithEvents st28 As PictureBox
    Friend WithEvents st27 As PictureBox
    Friend WithEvents st26 As PictureBox
    Friend WithEvents st25 As PictureBox
    Friend WithEvents btnEditStation As Button
    ''' <summary>
    ''' Clicking a link raises LinkClicked and opens nothing by itself. LinkVisited changes the link
    ''' colour only when code sets it.
    ''' </summary>
    Friend WithEvents lnkWebinarsRadon As LinkLabel
    Friend WithEvents lnkWebinarsAir As LinkLabel
    Friend WithEvents lnkVentLogWebinar As LinkLabel
    Friend WithEvents lnkFireWebinar As LinkLabel
    Friend WithEvents lnkHeatWebinar As LinkLabel
    Friend WithEvents lnkConnectWebinar As LinkLabel
    Friend WithEvents ApplyVRTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmbDataPosition As ComboBoxSeperator

    ''' <summary>
    ''' Array and object fields here start as Nothing. Indexing or looping over them before
    ''' assignment throws NullReferenceException.
    ''' </summary>
    Private dataRhy As String()
    ''' <summary>
    ''' ReDim Preserve on these arrays copies every element into a new array, and in a
    ''' multidimensional array it can change only the last dimension. Growing an array by one
    ''' element inside a loop costs a full copy on each pass.
    ''' </summary>
    Private dataBurn As String()
    Private dataBurnDesc As String()
    Private _DataValuesText As TypeStringValues()
    Private _DataValuesForm As TypeStringValues()
    Private _dataValuesVentlog As TypeStringValues()
    Private _dataValuesHQ As TypeStringValues()
    Private favPresentFrm As Boolean
    Private customColours As Color()
    ''' <summary>
    ''' Boolean fields start as False, so every flag below is off until code sets it.
    ''' </summary>
    Private updatingPressure As Boolean

    ''' <summary>
    ''' This has no initializer, so it stays Nothing until assigned. Because it is Shared, one
    ''' assignment serves every instance of this control.
    ''' </summary>
    Private Shared Logger As Logger

    ''' <summary>
    ''' Color is a value type, so each of these starts as Color.Empty until assigned. A copy read
    ''' out of one does not follow later changes to the field.
    ''' </summary>
    Public dataUnChanged As Color
    ''' <summary>
    ''' The = operator and Equals on Color compare the colour's name state as well as its ARGB
    ''' value, so Color.Red = Color.FromArgb(255, 0, 0) is False. Both colours give -65536 from
    ''' ToArgb, so comparing ToArgb values treats them as equal.
    ''' </summary>
    Public dataChanged As Color
    ''' <summary>
    ''' Assigning Color.Empty to a control's BackColor or ForeColor clears the local value, and the
    ''' control shows its parent's colour again. Any of these fields still at Color.Empty therefore
    ''' resets a control rather than painting it.
    ''' </summary>
    Public dataNormalBack As Color
    Public dataGreyFront As Color
    ''' <summary>
    ''' Most standard controls throw ArgumentException when BackColor is given an alpha below 255.
    ''' Only controls that allow transparent back colours accept such a value.
    ''' </summary>
    Public dataGreyBack As Color

    ''' <summary>
    ''' This starts at 0, not at a sentinel such as -1, so an unassigned selection cannot be told
    ''' apart from a real 0 by its value alone.
    ''' </summary>
    Public editSelection As Integer

    ''' <summary>
    ''' As a public array field, outside code can replace the reference or change its elements in
    ''' place. Nothing and a zero-length array are different states and both need checking before
    ''' indexing.
    ''' </summary>
    Public editSelectionArray() As Integer

    ''' <summary>
    ''' Single keeps about 7 significant digits. For example, 123456.78 is stored as 123456.78125,
    ''' so exact equality tests on positions can fail after a round trip through text.
    ''' </summary>
    Public editPos As Single

    ''' <summary>
    ''' Dim at class level declares a Private field, the same access as the Private fields around
    ''' it.
    ''' </summary>
    Dim ChartRedMode As Boolean

    Dim DynamicEnableControls As Boolean
    ''' <summary>
    ''' Friend makes this visible to the whole assembly, unlike the Dim flags beside it.
    ''' </summary>
    Friend EnableTabs As Boolean
    Dim EnableControlsChange As Boolean

    Dim FanUpdate As Boolean
    Dim FanUseUpdate As Boolean

    Dim setzoom As Boolean

    Private comboRockChanged As Boolean

    ''' <summary>
    ''' The list starts as Nothing, and calling Add before it is created throws.
    ''' </summary>
    Private extendedDataNames As List(Of String)

    Private NewPressureKnown As Boolean

    Dim isOpen As Boolean

    ''' <summary>
    ''' Looking up a table by name ignores case unless two tables differ only by case. In that case
    ''' the lookup becomes case-sensitive. A name that matches no table returns Nothing rather than
    ''' throwing.
    ''' </summary>
    Private recordsDataSet As DataSet

    Dim isMinimumWidth As Boolean

    ''' <summary>
    ''' This starts as Nothing, not as a string instance. VB's = operator treats Nothing and "" as
    ''' equal, but String.Equals and .Length do not.
    ''' </summary>
    Dim lastResistValue As String

    ''' <summary>
    ''' Array.IndexOf compares strings with case, so "Rock" and "rock" count as different entries.
    ''' It returns -1 when nothing matches.
    ''' </summary>
    Private comboValues As String()

    ''' <summary>
    ''' This is Nothing until a caller sets it, so any use of it needs a Nothing check.
    ''' </summary>
    Public ParentToolWindow As Form

    ''' <summary>
    ''' Assigning editSelectionArray here copies only the reference, so later in-place edits to that
    ''' array also show through this field; keeping a snapshot needs Clone or ToArray. VB defines no
    ''' = for arrays, and Is tests identity. For example, {3, 5} and a new {3, 5} give False with Is
    ''' but True with SequenceEqual.
    ''' </summary>
    Private lastSelectionArray As Integer()
    ''' <summary>
    ''' Single.NaN never equals itself. If editPos ever holds NaN, comparing it with this field
    ''' stays False on every check, and only Single.IsNaN detects that case.
    ''' </summary>
    Private lastEditPos As Single

    Private foundselindex As Integer

    Private exitinikeyword As Boolean

    ''' <summary>
    ''' These chart colours also start as Color.Empty until assigned.
    ''' </summary>
    Private chartUpperColour As Color
    ''' <summary>
    ''' A chart area blends BackColor into BackSecondaryColor only when BackGradientStyle is
    ''' something other than None. With None, only BackColor is painted.
    ''' </summary>
    Private chartLowerColour As Color
    Private chartTitleColour As Color
    Private chartAxisColour As Color
    Private chartGridColour As Color
    Private chartLabelColour As Color

    Private OpenAsIcon As Boolean

    ''' <summary>
    ''' Despite the Chk prefix, this is a Boolean field, not a CheckBox, so it raises no events and
    ''' draws nothing.
    ''' </summary>
    Private ChkUnsavedChanges As Boolean


End Class
