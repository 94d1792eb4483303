Option Explicit On
Imports VentsimGraph
Imports System.Math
Imports Microsoft.Win32


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class dlgHeat
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Windows Forms designer maintains this declaration block, and hand edits can be
    ''' overwritten the next time the form is saved in the designer. Add, remove or rename controls
    ''' through the designer. Each field is WithEvents, so handlers bind through Handles clauses,
    ''' and assigning a new instance to a field moves those handlers from the old control to the new
    ''' one.
    ''' </summary>
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' Cancel_Button and OK_Button are two separate Button instances, each with its own Click
    ''' event, so a handler bound to one never runs for the other. Friend access lets code anywhere
    ''' in the same assembly reach either one directly through a dlgHeat instance.
    ''' </summary>
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' Switching the selected tab only changes which page is visible. TextBoxes on pages that are
    ''' not showing keep their Text, so code that reads a box on another page gets the last value
    ''' entered there, not a blank.
    ''' </summary>
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Every control placed on a TabPage is a child of that page rather than of the form. Moving a
    ''' control to another page changes its Parent, and with it the page it appears on.
    ''' </summary>
    Friend WithEvents TabAir As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Every numeric input in these TextBoxes arrives as a string. An empty box, a non-numeric
    ''' entry, or a number in another culture's decimal format has to be dealt with by the code that
    ''' converts the Text.
    ''' </summary>
    Friend WithEvents txtPOUT As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtFLOW sits with txtPIN and txtPOUT as separate inputs. Code that combines them has to
    ''' convert each Text on its own, and any one of the three can be empty while the others hold
    ''' numbers.
    ''' </summary>
    Friend WithEvents txtFLOW As System.Windows.Forms.TextBox
    Friend WithEvents txtPIN As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtLATHEAT and txtSENSHEAT are ordinary TextBox controls like the inputs. Writing a result
    ''' into one replaces whatever the user typed there, and the user can still overwrite it unless
    ''' ReadOnly is set on that control.
    ''' </summary>
    Friend WithEvents txtLATHEAT As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSENSHEAT As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four dry-bulb and wet-bulb boxes for in and out are independent controls. Filling the
    ''' inlet pair puts nothing into the outlet pair, so a calculation that needs all four must read
    ''' each field by its own name.
    ''' </summary>
    Friend WithEvents txtDBOUT As System.Windows.Forms.TextBox
    Friend WithEvents txtWBOUT As System.Windows.Forms.TextBox
    Friend WithEvents txtDBIN As System.Windows.Forms.TextBox
    Friend WithEvents txtWBIN As System.Windows.Forms.TextBox
    Friend WithEvents TabDiesel As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Code responds to this button through Handles btnCalcAir1.Click. Renaming the field without
    ''' updating that clause leaves the handler compiling as a plain method that no click ever
    ''' calls, or fails to compile if the old name no longer exists.
    ''' </summary>
    Friend WithEvents btnCalcAir1 As System.Windows.Forms.Button
    Friend WithEvents TabFuel As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEqualDieselHeat As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtEqualDieselLatentHeat As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive, so txtequalDieselPower and
    ''' TxtEqualDieselPower name the same field. Adding a new field whose name differs from an
    ''' existing one only by case is a duplicate declaration.
    ''' </summary>
    Friend WithEvents txtequalDieselPower As System.Windows.Forms.TextBox
    Friend WithEvents txtpeakUtilisation As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDieselEfficiency As System.Windows.Forms.TextBox
    Friend WithEvents txtEnginePower As System.Windows.Forms.TextBox
    Friend WithEvents TabWater As System.Windows.Forms.TabPage
    ''' <summary>
    ''' One ToolTip object serves many controls. The text for each control is attached through
    ''' SetToolTip(control, text), and ToolTip1 is a component rather than a child control, so it
    ''' never appears in any Controls collection.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtequalDFSens As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtEqualDFLH As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtequalDFDieselHeat As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtFuelInput As System.Windows.Forms.TextBox
    Friend WithEvents txtDRPotEnergy As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtDFPotEnergy As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtWCFLOW, txtWCIN and txtWCOUT are separate inputs on the TabWater page. Each arrives as
    ''' text and has to be converted on its own before it can be used in arithmetic.
    ''' </summary>
    Friend WithEvents txtWCFLOW As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtequalWCSens As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtWCOUT As System.Windows.Forms.TextBox
    Friend WithEvents txtWCIN As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TabAirW As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The controls ending in 2 are separate instances from the same-named controls without the
    ''' suffix. Each holds its own Text, so a value typed into one is not seen by code that reads
    ''' the other.
    ''' </summary>
    Friend WithEvents txtPOUT2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtAIRFLOW2 does not follow the pattern of the other suffix-2 fields, so it is referenced by
    ''' exactly this name. No field called txtAIRFLOW is declared for it to pair with.
    ''' </summary>
    Friend WithEvents txtAIRFLOW2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPIN2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtWATER2 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtSENS2 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtDBOUT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWBOUT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDBIN2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWBIN2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Lbl and lbl fields with short letter-and-digit names are declared exactly like the
    ''' numbered Label fields. Code that changes a label's Text at run time has to use these names
    ''' as spelled, with case ignored.
    ''' </summary>
    Friend WithEvents LblP6 As System.Windows.Forms.Label
    Friend WithEvents LblT8 As System.Windows.Forms.Label
    Friend WithEvents LblT7 As System.Windows.Forms.Label
    Friend WithEvents LblA1 As System.Windows.Forms.Label
    Friend WithEvents LblP4 As System.Windows.Forms.Label
    Friend WithEvents LblT4 As System.Windows.Forms.Label
    Friend WithEvents LblT3 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents LblE6 As System.Windows.Forms.Label
    Friend WithEvents LblM2 As System.Windows.Forms.Label
    Friend WithEvents LblM1 As System.Windows.Forms.Label
    Friend WithEvents LblT2 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TabElectric As System.Windows.Forms.TabPage
    Friend WithEvents LblE14 As System.Windows.Forms.Label
    ''' <summary>
    ''' This and the other Txt-prefixed fields differ from the txt fields only in capitalisation.
    ''' Because the language ignores case, both spellings can be used in code, but no second field
    ''' may be declared under the same letters.
    ''' </summary>
    Friend WithEvents TxtElectricPot As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TxtElectricOutput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TxtElectriUtil is spelled this way in its declaration. Every reference, including any
    ''' Handles clause, must use this spelling, because a corrected spelling would name a field that
    ''' does not exist.
    ''' </summary>
    Friend WithEvents TxtElectriUtil As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TxtElectricEff As System.Windows.Forms.TextBox
    Friend WithEvents TxtElectricPower As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox2 to TextBox8, together with Button1, keep the designer's default names, so their
    ''' purpose cannot be told from the name. No TextBox1 is declared among the fields, so the
    ''' designer may give that name to a newly added box without a clash.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button1 raises Click like any other button. A handler reaches it only through a Handles
    ''' Button1.Click clause or an AddHandler call, so renaming the field changes which code
    ''' responds.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents tabCoolingTower As System.Windows.Forms.TabPage
    ''' <summary>
    ''' rdWater, rdFom and rdPerf are RadioButtons. With AutoCheck on, buttons that share the same
    ''' parent container clear each other when one is checked. Each switch then raises
    ''' CheckedChanged twice, once on the button being cleared and once on the one being set, so a
    ''' handler should test Checked before acting.
    ''' </summary>
    Friend WithEvents rdWater As System.Windows.Forms.RadioButton
    Friend WithEvents rdFom As System.Windows.Forms.RadioButton
    Friend WithEvents rdPerf As System.Windows.Forms.RadioButton
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container, so RadioButtons placed inside different GroupBoxes form separate
    ''' exclusive groups. Moving a radio button into or out of one changes which other buttons it
    ''' clears when checked.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDewPointOut As System.Windows.Forms.TextBox
    Friend WithEvents lblt18 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents txtDewPointIn As System.Windows.Forms.TextBox
    Friend WithEvents lblt17 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents txtCoolingRangeIn As System.Windows.Forms.TextBox
    Friend WithEvents lblt16 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents txtCoolingRangeOut As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblM3 As System.Windows.Forms.Label
    Friend WithEvents lblt14 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txtWaterFlow As System.Windows.Forms.TextBox
    Friend WithEvents txtTempWaterOut As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtTempWaterIn As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMC As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtMoistureOut As System.Windows.Forms.TextBox
    Friend WithEvents txtMoistureIn As System.Windows.Forms.TextBox
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents lblA3 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtPressure As System.Windows.Forms.TextBox
    Friend WithEvents txtAirFlow As System.Windows.Forms.TextBox
    Friend WithEvents lblt11 As System.Windows.Forms.Label
    Friend WithEvents lblt6 As System.Windows.Forms.Label
    Friend WithEvents txtTempAirOutWB As System.Windows.Forms.TextBox
    Friend WithEvents txtTempAirOutDB As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtTempAirInWB As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtTempAirInDB As System.Windows.Forms.TextBox
    Friend WithEvents LblA0 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel1 is a plain container. Controls inside it take their Location relative to the panel,
    ''' not the form, and hiding or disabling the panel hides or disables every child inside it as
    ''' well.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblR5 As System.Windows.Forms.Label
    Friend WithEvents txtCoolTPower As System.Windows.Forms.TextBox
    ''' <summary>
    ''' tabEffTemp and tabCoolingPower are two more pages of the same TabControl, holding their own
    ''' input and result boxes. Their fields share no Text with the boxes on the other tabs, even
    ''' where the names look alike.
    ''' </summary>
    Friend WithEvents tabEffTemp As System.Windows.Forms.TabPage
    Friend WithEvents tabCoolingPower As System.Windows.Forms.TabPage
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents txtEffNormal As System.Windows.Forms.TextBox
    Friend WithEvents txtEffBasic As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents txtEffV As System.Windows.Forms.TextBox
    Friend WithEvents lblt10 As System.Windows.Forms.Label
    Friend WithEvents lblt9 As System.Windows.Forms.Label
    Friend WithEvents txtEffWB As System.Windows.Forms.TextBox
    Friend WithEvents txtEffDB As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox4 and GroupBox7 group the cooling-power controls. As with the other group boxes, a
    ''' control's Location is measured from the box that contains it.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtCoolTWL and txtCoolACPM sit among the cooling inputs as ordinary TextBoxes. Anything
    ''' written to them by code is plain Text, and its formatting is decided wherever that Text is
    ''' set.
    ''' </summary>
    Friend WithEvents txtCoolTWL As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents txtCoolV As System.Windows.Forms.TextBox
    Friend WithEvents txtCoolP As System.Windows.Forms.TextBox
    Friend WithEvents txtMRT As System.Windows.Forms.TextBox
    Friend WithEvents txtCoolDB As System.Windows.Forms.TextBox
    Friend WithEvents txtCoolWB As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents txtCoolACPM As System.Windows.Forms.TextBox
    Friend WithEvents lblACPM As System.Windows.Forms.Label
    Friend WithEvents lblTWL As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblP13 As System.Windows.Forms.Label
    Friend WithEvents lblMRT As System.Windows.Forms.Label
    Friend WithEvents lblT21 As System.Windows.Forms.Label
    Friend WithEvents lblT20 As System.Windows.Forms.Label
    ''' <summary>
    ''' The menu items below are ToolStripMenuItem objects, not Controls, and each raises its own
    ''' Click event. A handler bound to a parent item such as FileToolStripMenuItem does not run
    ''' when one of its sub-items is clicked.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' CopyImageToolStripMenuItem and mnuCamera follow different naming patterns but are the same
    ''' kind of item. Each responds only to the handler bound to its own field name.
    ''' </summary>
    Friend WithEvents CopyImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' txtFOM is a NumericUpDown, unlike the TextBox entries around it. Its value comes from Value
    ''' as a Decimal, not from parsing Text. What the user types is held within Minimum and Maximum,
    ''' and setting Value outside that range from code throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents txtFOM As System.Windows.Forms.NumericUpDown
    Friend WithEvents mnuCamera As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell. A child's position is set
    ''' through its cell, for example with SetCellPosition, and setting Location directly has no
    ''' lasting effect.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tabProperties As System.Windows.Forms.TabPage
    Friend WithEvents Label61 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblProp fields are TextBox controls, not Labels, despite their prefix. They are read and
    ''' written through Text like the txt fields. Renaming one means changing every reference to it,
    ''' including any Handles clause that names it.
    ''' </summary>
    Friend WithEvents lblPropMoisture As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblPropHumidty As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents lblPropDens As System.Windows.Forms.TextBox
    Friend WithEvents lblPropSig As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lblPropLat As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lblPropSens As System.Windows.Forms.TextBox
    Friend WithEvents lblp3 As System.Windows.Forms.Label
    Friend WithEvents lbldb3 As System.Windows.Forms.Label
    Friend WithEvents lblwb3 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtPropbar As System.Windows.Forms.TextBox
    Friend WithEvents txtPropDB As System.Windows.Forms.TextBox
    Friend WithEvents txtPropWB As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Controls that draw from an ImageList refer to its images by ImageIndex or ImageKey.
    ''' Reordering or removing images changes what any index-based reference shows, while key-based
    ''' references survive reordering.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' tabProperties, tabProperties2 and tabProperties3 are distinct pages with their own pressure,
    ''' temperature and result boxes. For example, txtPropbar, txtSigPressure and txtPProp3 are
    ''' three separate inputs that never mirror each other.
    ''' </summary>
    Friend WithEvents tabProperties2 As System.Windows.Forms.TabPage
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents txtSigResDryBulb As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtSigResMoisture As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txtSigResHumidity As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtSigResDensity As System.Windows.Forms.TextBox
    Friend WithEvents txtSigResWetbulb As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents txtSigResLatent As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txtSigResSensible As System.Windows.Forms.TextBox
    Friend WithEvents lblSigP As System.Windows.Forms.Label
    Friend WithEvents lblSigM As System.Windows.Forms.Label
    Friend WithEvents lblSigS As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents txtSigPressure As System.Windows.Forms.TextBox
    Friend WithEvents txtSigMoisture As System.Windows.Forms.TextBox
    Friend WithEvents txtSigSigmaHeat As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tabProperties3 As System.Windows.Forms.TabPage
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtRHProp3 is read together with txtPProp3 and txtDBProp3 on the same page. The RHRes boxes
    ''' below it are separate TextBoxes that receive text output, not values linked to the inputs.
    ''' </summary>
    Friend WithEvents txtRHProp3 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents txtRHResMoisture As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents txtRHResWetBulb As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents txtRHResDensity As System.Windows.Forms.TextBox
    Friend WithEvents txtRHResSigma As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents txtRHResLatent As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents txtRHResSensible As System.Windows.Forms.TextBox
    Friend WithEvents lblPProp3 As System.Windows.Forms.Label
    Friend WithEvents lblDBProp3 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents txtPProp3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDBProp3 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TxtElectricSensibleOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TxtElectricLatentOutput As System.Windows.Forms.TextBox
    Friend WithEvents lblMass1 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtMassFlow1 and txtMassFlow2, like the Density and FlowOut fields with suffixes 1 and 2,
    ''' are separate instances. Updating the set ending in 1 changes nothing shown in the set ending
    ''' in 2.
    ''' </summary>
    Friend WithEvents txtMassFlow1 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents txtFlowOut1 As System.Windows.Forms.TextBox
    Friend WithEvents lblMass2 As System.Windows.Forms.Label
    Friend WithEvents txtMassFlow2 As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents txtFlowOut2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDensityOut1 As System.Windows.Forms.TextBox
    Friend WithEvents lblDensity1 As System.Windows.Forms.Label
    Friend WithEvents txtDensityIn1 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents txtDensityOut2 As System.Windows.Forms.TextBox
    Friend WithEvents lblDensity2 As System.Windows.Forms.Label
    Friend WithEvents txtDensityIn2 As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two clothing inputs are plain TextBoxes, so nothing in their declaration limits the
    ''' range of what is typed. Any bound such as zero to one has to come from the code that reads
    ''' them.
    ''' </summary>
    Friend WithEvents txtClothingVaporPermeationEfficiency As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents txtClothingThermalResistance As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TabElectricUsage is a different page from TabElectric, with its own input and output boxes.
    ''' The TxtElectric fields and the txtElectric and txtOutputElectric fields therefore hold
    ''' independent text.
    ''' </summary>
    Friend WithEvents TabElectricUsage As System.Windows.Forms.TabPage
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents txtOutputElectricLatentFactor As System.Windows.Forms.TextBox
    ''' <summary>
    ''' lbloooooo and lblddddddd are ordinary Labels and are referenced by exactly these names. The
    ''' repeated letters are part of each identifier.
    ''' </summary>
    Friend WithEvents lbloooooo As System.Windows.Forms.Label
    Friend WithEvents txtOutputElectricUtilisedPower As System.Windows.Forms.TextBox
    Friend WithEvents lblddddddd As System.Windows.Forms.Label
    Friend WithEvents txtOutputElectricUtilisationFactor As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The lbu-prefixed fields are Labels like the lbl ones. The prefix does not change their type,
    ''' so code treats them exactly as it treats any other Label.
    ''' </summary>
    Friend WithEvents lbuShiftDuration As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents txtElectricShiftDuration As System.Windows.Forms.TextBox
    Friend WithEvents lbuUsedBatteryCapacity As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents txtElectricUsedCapacity As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents lbuRatedPower As System.Windows.Forms.Label
    Friend WithEvents txtElectricVehiclePotentialEnergy As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents txtOutputElectricSensible As System.Windows.Forms.TextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents txtOutputElectricLatent As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents txtOutputElectricVehicleRatedPower As System.Windows.Forms.TextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents txtElectricRatedPower As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents txtElectricMotorEfficiency As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtTWLCoreTempMax and txtTWLCoreTempMin are independent boxes. Nothing in these declarations
    ''' makes the minimum smaller than the maximum, so any such ordering has to be checked where the
    ''' two are read.
    ''' </summary>
    Friend WithEvents txtTWLCoreTempMax As System.Windows.Forms.TextBox
    Friend WithEvents txtTWLCoreTempMin As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These public String fields carry the dialog's heat results back to the caller as text. A
    ''' field that has not been assigned is Nothing rather than an empty string or zero, so the
    ''' caller must handle Nothing and parse the text before using it as a number.
    ''' </summary>
    Public HeatElectric As String
    ''' <summary>
    ''' These are plain fields, not properties, so assigning one raises no event. A caller learns a
    ''' value only by reading the field through the dlgHeat instance it still holds, and calling
    ''' Dispose on the form does not clear fields already assigned.
    ''' </summary>
    Public HeatDiesel As String
    Public HeatLatent As String
    Public HeatSensible As String
    ''' <summary>
    ''' HeatRefrig and HeatMoisture are Strings like the heat fields. A caller converting them with
    ''' the current culture has to read them in the same decimal format they were written in,
    ''' otherwise a value such as "1,5" parses differently.
    ''' </summary>
    Public HeatRefrig As String
    Public HeatMoisture As String

End Class
