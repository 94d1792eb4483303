<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgSurveyBaro
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
       
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Label2 = New Label()
        Label9 = New Label()
        txtPerimeter = New TextBox()
        Label1 = New Label()
        txtArea = New TextBox()
        OptPQ = New RadioButton()
        optFixK = New RadioButton()
        txtTempLow = New TextBox()
        Label4 = New Label()
        txtPressureChange = New TextBox()
        GroupBox4 = New GroupBox()
        LblAirflow = New Label()
        txtAirflow = New TextBox()
        LblLength = New Label()
        txtLength = New TextBox()
        Label8 = New Label()
        Label3 = New Label()
        Label5 = New Label()
        GroupBox2 = New GroupBox()
        optFixedR = New RadioButton()
        optLinearR = New RadioButton()
        Label6 = New Label()
        GroupBox3 = New GroupBox()
        txtRHHigh = New TextBox()
        Label7 = New Label()
        txtTempUp = New TextBox()
        txtElevation1 = New TextBox()
        txtPressureUpper = New TextBox()
        LblPressure = New Label()
        lblElevation1 = New Label()
        txtRHLow = New TextBox()
        grpLower = New GroupBox()
        txtElevation2 = New TextBox()
        txtPressureLower = New TextBox()
        lblFriction = New Label()
        TableLayoutPanel1 = New TableLayoutPanel()
        OK_Button = New Button()
        Cancel_Button = New Button()
        txtFixed = New TextBox()
        lblFixed = New Label()
        LblResLinear = New Label()
        txtFriction = New TextBox()
        txtResistanceLinear = New TextBox()
        GroupBox1 = New GroupBox()
        lblUnitPerimeter = New Label()
        lblUnitArea = New Label()
        lblUnitLength = New Label()
        lblUnitAirflow = New Label()
        lblUnitTemp1 = New Label()
        lblUnitBaro1 = New Label()
        lblUnitRH1 = New Label()
        lblUnitElevation1 = New Label()
        lblUnitRH2 = New Label()
        lblUnitTemp2 = New Label()
        lblUnitBaro2 = New Label()
        lblUnitElevation2 = New Label()
        lblUnitPressureChange = New Label()
        lblUnitFriction = New Label()
        lblUnitFixed = New Label()
        lblUnitLinear = New Label()
        lblUnitWB1 = New Label()
        txtTempWetUp = New TextBox()
        Label11 = New Label()
        txtTempWetLow = New TextBox()
        Label12 = New Label()
        lblUnitWB2 = New Label()
        lblUnitRoughness = New Label()
        Label15 = New Label()
        txtRoughness = New TextBox()
        lblUnitDarcyWeisbach = New Label()
        Label13 = New Label()
        txtDarcyWeisbach = New TextBox()
        GroupBox4.SuspendLayout()
        GroupBox2.SuspendLayout()
        GroupBox3.SuspendLayout()
        grpLower.SuspendLayout()
        TableLayoutPanel1.SuspendLayout()
        GroupBox1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(1, 248)
        Label2.Name = "Label2"
        Label2.Size = New Size(82, 15)
        Label2.TabIndex = 32
        Label2.Text = "Area (on plan)"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(1, 273)
        Label9.Name = "Label9"
        Label9.Size = New Size(100, 15)
        Label9.TabIndex = 35
        Label9.Text = "Perimeter (on plan)"
        ' 
        ' txtPerimeter
        ' 
        txtPerimeter.Location = New Point(129, 271)
        txtPerimeter.Name = "txtPerimeter"
        txtPerimeter.Size = New Size(73, 23)
        txtPerimeter.TabIndex = 36
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(1, 225)
        Label1.Name = "Label1"
        Label1.Size = New Size(42, 15)
        Label1.TabIndex = 37
        Label1.Text = "Length"
        ' 
        ' txtArea
        ' 
        txtArea.Location = New Point(129, 246)
        txtArea.Name = "txtArea"
        txtArea.Size = New Size(73, 23)
        txtArea.TabIndex = 38
        ' 
        ' OptPQ
        ' 
        OptPQ.AutoSize = True
        OptPQ.Location = New Point(32, 132)
        OptPQ.Name = "OptPQ"
        OptPQ.Size = New Size(61, 19)
        OptPQ.TabIndex = 39
        OptPQ.TabStop = True
        OptPQ.Text = "Vf * A"
        OptPQ.UseVisualStyleBackColor = True
        ' 
        ' optFixK
        ' 
        optFixK.AutoSize = True
        optFixK.Location = New Point(32, 21)
        optFixK.Name = "optFixK"
        optFixK.Size = New Size(69, 19)
        optFixK.TabIndex = 0
        optFixK.TabStop = True
        optFixK.Text = "Total kg"
        optFixK.UseVisualStyleBackColor = True
        ' 
        ' txtTempLow
        ' 
        txtTempLow.Location = New Point(129, 54)
        txtTempLow.Name = "txtTempLow"
        txtTempLow.Size = New Size(73, 23)
        txtTempLow.TabIndex = 9
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(1, 83)
        Label4.Name = "Label4"
        Label4.Size = New Size(38, 15)
        Label4.TabIndex = 50
        Label4.Text = "DB (1)"
        ' 
        ' txtPressureChange
        ' 
        txtPressureChange.Location = New Point(129, 319)
        txtPressureChange.Name = "txtPressureChange"
        txtPressureChange.Size = New Size(73, 23)
        txtPressureChange.TabIndex = 0
        ' 
        ' GroupBox4
        ' 
        GroupBox4.BackColor = Color.Transparent
        GroupBox4.Controls.Add(LblAirflow)
        GroupBox4.Controls.Add(txtAirflow)
        GroupBox4.Controls.Add(LblLength)
        GroupBox4.Controls.Add(txtLength)
        GroupBox4.Controls.Add(Label8)
        GroupBox4.Controls.Add(Label3)
        GroupBox4.Controls.Add(Label6)
        GroupBox4.Controls.Add(Label5)
        GroupBox4.Controls.Add(txtArea)
        GroupBox4.Controls.Add(OptPQ)
        GroupBox4.Controls.Add(Label1)
        GroupBox4.Controls.Add(txtPerimeter)
        GroupBox4.Controls.Add(Label9)
        GroupBox4.Controls.Add(Label2)
        GroupBox4.Location = New Point(5, 8)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New Size(218, 375)
        GroupBox4.TabIndex = 27
        GroupBox4.TabStop = False
        GroupBox4.Text = "Airway Location"
        ' 
        ' LblAirflow
        ' 
        LblAirflow.AutoSize = True
        LblAirflow.Location = New Point(1, 37)
        LblAirflow.Name = "LblAirflow"
        LblAirflow.Size = New Size(53, 15)
        LblAirflow.TabIndex = 66
        LblAirflow.Text = "Airflow, Q"
        ' 
        ' txtAirflow
        ' 
        txtAirflow.Location = New Point(129, 35)
        txtAirflow.Name = "txtAirflow"
        txtAirflow.Size = New Size(73, 23)
        txtAirflow.TabIndex = 0
        ' 
        ' LblLength
        ' 
        LblLength.AutoSize = True
        LblLength.Location = New Point(1, 225)
        LblLength.Name = "LblLength"
        LblLength.Size = New Size(42, 15)
        LblLength.TabIndex = 63
        LblLength.Text = "Length"
        ' 
        ' txtLength
        ' 
        txtLength.Location = New Point(129, 223)
        txtLength.Name = "txtLength"
        txtLength.Size = New Size(73, 23)
        txtLength.TabIndex = 64
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(1, 322)
        Label8.Name = "Label8"
        Label8.Size = New Size(78, 15)
        Label8.TabIndex = 62
        Label8.Text = "Pressure Drop"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(6, 176)
        Label3.Name = "Label3"
        Label3.Size = New Size(48, 15)
        Label3.TabIndex = 61
        Label3.Text = "Friction:"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.BorderStyle = BorderStyle.FixedSingle
        Label5.Location = New Point(4, 110)
        Label5.Name = "Label5"
        Label5.Size = New Size(211, 1)
        Label5.TabIndex = 59
        ' 
        ' GroupBox2
        ' 
        GroupBox2.BackColor = Color.Transparent
        GroupBox2.Controls.Add(optFixedR)
        GroupBox2.Controls.Add(optLinearR)
        GroupBox2.Controls.Add(Label4)
        GroupBox2.Controls.Add(txtTempLow)
        GroupBox2.Location = New Point(3, 9)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(208, 113)
        GroupBox2.TabIndex = 28
        GroupBox2.TabStop = False
        GroupBox2.Text = "Friction (choose 1)"
        ' 
        ' optFixedR
        ' 
        optFixedR.AutoSize = True
        optFixedR.Location = New Point(4, 190)
        optFixedR.Name = "optFixedR"
        optFixedR.Size = New Size(13, 12)
        optFixedR.TabIndex = 2
        optFixedR.TabStop = True
        optFixedR.UseVisualStyleBackColor = True
        optFixedR.Visible = False
        ' 
        ' optLinearR
        ' 
        optLinearR.AutoSize = True
        optLinearR.Location = New Point(4, 201)
        optLinearR.Name = "optLinearR"
        optLinearR.Size = New Size(13, 12)
        optLinearR.TabIndex = 1
        optLinearR.TabStop = True
        optLinearR.UseVisualStyleBackColor = True
        optLinearR.Visible = False
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(1, 198)
        Label6.Name = "Label6"
        Label6.Size = New Size(67, 15)
        Label6.TabIndex = 60
        Label6.Text = "Measured at"
        ' 
        ' GroupBox3
        ' 
        GroupBox3.BackColor = Color.Transparent
        GroupBox3.Controls.Add(txtRHHigh)
        GroupBox3.Controls.Add(Label7)
        GroupBox3.Controls.Add(txtTempUp)
        GroupBox3.Controls.Add(txtElevation1)
        GroupBox3.Controls.Add(txtPressureUpper)
        GroupBox3.Controls.Add(LblPressure)
        GroupBox3.Controls.Add(lblElevation1)
        GroupBox3.Location = New Point(3, 130)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(208, 146)
        GroupBox3.TabIndex = 29
        GroupBox3.TabStop = False
        GroupBox3.Text = "Entry Point Airway"
        ' 
        ' txtRHHigh
        ' 
        txtRHHigh.Location = New Point(127, 62)
        txtRHHigh.Name = "txtRHHigh"
        txtRHHigh.Size = New Size(73, 23)
        txtRHHigh.TabIndex = 44
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(2, 64)
        Label7.Name = "Label7"
        Label7.Size = New Size(62, 15)
        Label7.TabIndex = 43
        Label7.Text = "Wet bulb (1)"
        ' 
        ' txtTempUp
        ' 
        txtTempUp.Location = New Point(127, 89)
        txtTempUp.Name = "txtTempUp"
        txtTempUp.Size = New Size(73, 23)
        txtTempUp.TabIndex = 53
        ' 
        ' txtElevation1
        ' 
        txtElevation1.Location = New Point(127, 117)
        txtElevation1.Name = "txtElevation1"
        txtElevation1.Size = New Size(73, 23)
        txtElevation1.TabIndex = 0
        ' 
        ' txtPressureUpper
        ' 
        txtPressureUpper.Location = New Point(127, 36)
        txtPressureUpper.Name = "txtPressureUpper"
        txtPressureUpper.Size = New Size(73, 23)
        txtPressureUpper.TabIndex = 8
        ' 
        ' LblPressure
        ' 
        LblPressure.AutoSize = True
        LblPressure.Location = New Point(2, 39)
        LblPressure.Name = "LblPressure"
        LblPressure.Size = New Size(43, 15)
        LblPressure.TabIndex = 25
        LblPressure.Text = "Baro (1)"
        ' 
        ' lblElevation1
        ' 
        lblElevation1.AutoSize = True
        lblElevation1.Location = New Point(2, 121)
        lblElevation1.Name = "lblElevation1"
        lblElevation1.Size = New Size(54, 15)
        lblElevation1.TabIndex = 55
        lblElevation1.Text = "Elevation"
        ' 
        ' txtRHLow
        ' 
        txtRHLow.Location = New Point(127, 36)
        txtRHLow.Name = "txtRHLow"
        txtRHLow.Size = New Size(73, 23)
        txtRHLow.TabIndex = 43
        ' 
        ' grpLower
        ' 
        grpLower.BackColor = Color.Transparent
        grpLower.Controls.Add(txtRHLow)
        grpLower.Controls.Add(txtElevation2)
        grpLower.Controls.Add(txtPressureLower)
        grpLower.Controls.Add(lblFriction)
        grpLower.Location = New Point(3, 278)
        grpLower.Name = "grpLower"
        grpLower.Size = New Size(208, 101)
        grpLower.TabIndex = 30
        grpLower.TabStop = False
        grpLower.Text = "Exit Point Airway"
        ' 
        ' txtElevation2
        ' 
        txtElevation2.Location = New Point(127, 63)
        txtElevation2.Name = "txtElevation2"
        txtElevation2.Size = New Size(73, 23)
        txtElevation2.TabIndex = 25
        ' 
        ' txtPressureLower
        ' 
        txtPressureLower.Location = New Point(127, 10)
        txtPressureLower.Name = "txtPressureLower"
        txtPressureLower.Size = New Size(73, 23)
        txtPressureLower.TabIndex = 6
        ' 
        ' lblFriction
        ' 
        lblFriction.AutoSize = True
        lblFriction.Location = New Point(3, 13)
        lblFriction.Name = "lblFriction"
        lblFriction.Size = New Size(61, 15)
        lblFriction.TabIndex = 23
        lblFriction.Text = "Baro (BKG)"
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.BackColor = SystemColors.ControlText
        TableLayoutPanel1.BackgroundImageLayout = ImageLayout.None
        TableLayoutPanel1.ColumnCount = 2
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel1.Controls.Add(OK_Button, 0, 0)
        TableLayoutPanel1.Controls.Add(Cancel_Button, 1, 0)
        TableLayoutPanel1.Dock = DockStyle.Bottom
        TableLayoutPanel1.Location = New Point(0, 589)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 1
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 50F))
        TableLayoutPanel1.Size = New Size(234, 29)
        TableLayoutPanel1.TabIndex = 31
        ' 
        ' OK_Button
        ' 
        OK_Button.Anchor = AnchorStyles.Right
        OK_Button.Location = New Point(33, 3)
        OK_Button.Name = "OK_Button"
        OK_Button.Size = New Size(84, 23)
        OK_Button.TabIndex = 0
        OK_Button.Text = "OK"
        ' 
        ' Cancel_Button
        ' 
        Cancel_Button.Anchor = AnchorStyles.Left
        Cancel_Button.DialogResult = DialogResult.Cancel
        Cancel_Button.Location = New Point(123, 3)
        Cancel_Button.Name = "Cancel_Button"
        Cancel_Button.Size = New Size(79, 23)
        Cancel_Button.TabIndex = 1
        Cancel_Button.Text = "Cancel"
        ' 
        ' txtFixed
        ' 
        txtFixed.Location = New Point(129, 578)
        txtFixed.Name = "txtFixed"
        txtFixed.Size = New Size(73, 23)
        txtFixed.TabIndex = 29
        ' 
        ' lblFixed
        ' 
        lblFixed.AutoSize = True
        lblFixed.Location = New Point(12, 583)
        lblFixed.Name = "lblFixed"
        lblFixed.Size = New Size(53, 15)
        lblFixed.TabIndex = 30
        lblFixed.Text = "Fixed (R)"
        ' 
        ' LblResLinear
        ' 
        LblResLinear.AutoSize = True
        LblResLinear.Location = New Point(15, 556)
        LblResLinear.Name = "LblResLinear"
        LblResLinear.Size = New Size(48, 15)
        LblResLinear.TabIndex = 1
        LblResLinear.Text = "Linear (R)"
        ' 
        ' txtFriction
        ' 
        txtFriction.Location = New Point(129, 403)
        txtFriction.Name = "txtFriction"
        txtFriction.Size = New Size(73, 23)
        txtFriction.TabIndex = 34
        ' 
        ' txtResistanceLinear
        ' 
        txtResistanceLinear.Location = New Point(129, 551)
        txtResistanceLinear.Name = "txtResistanceLinear"
        txtResistanceLinear.Size = New Size(73, 23)
        txtResistanceLinear.TabIndex = 35
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(optFixK)
        GroupBox1.Controls.Add(lblUnitPerimeter)
        GroupBox1.Controls.Add(lblUnitArea)
        GroupBox1.Controls.Add(lblUnitLength)
        GroupBox1.Controls.Add(lblUnitAirflow)
        GroupBox1.Controls.Add(lblUnitTemp1)
        GroupBox1.Controls.Add(lblUnitBaro1)
        GroupBox1.Controls.Add(lblUnitRH1)
        GroupBox1.Controls.Add(lblUnitElevation1)
        GroupBox1.Controls.Add(lblUnitRH2)
        GroupBox1.Controls.Add(lblUnitTemp2)
        GroupBox1.Controls.Add(lblUnitBaro2)
        GroupBox1.Controls.Add(lblUnitElevation2)
        GroupBox1.Controls.Add(lblUnitPressureChange)
        GroupBox1.Controls.Add(lblUnitFriction)
        GroupBox1.Controls.Add(lblUnitFixed)
        GroupBox1.Controls.Add(lblUnitLinear)
        GroupBox1.Dock = DockStyle.Right
        GroupBox1.Location = New Point(123, 0)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(111, 589)
        GroupBox1.TabIndex = 36
        GroupBox1.TabStop = False
        GroupBox1.Text = "Units"
        ' 
        ' lblUnitPerimeter
        ' 
        lblUnitPerimeter.AutoSize = True
        lblUnitPerimeter.Location = New Point(25, 273)
        lblUnitPerimeter.Name = "lblUnitPerimeter"
        lblUnitPerimeter.Size = New Size(0, 15)
        lblUnitPerimeter.TabIndex = 56
        ' 
        ' lblUnitArea
        ' 
        lblUnitArea.AutoSize = True
        lblUnitArea.Location = New Point(12, 248)
        lblUnitArea.Name = "lblUnitArea"
        lblUnitArea.Size = New Size(87, 15)
        lblUnitArea.TabIndex = 55
        lblUnitArea.Text = "                    "
        ' 
        ' lblUnitLength
        ' 
        lblUnitLength.AutoSize = True
        lblUnitLength.Location = New Point(12, 225)
        lblUnitLength.Name = "lblUnitLength"
        lblUnitLength.Size = New Size(87, 15)
        lblUnitLength.TabIndex = 54
        lblUnitLength.Text = "                    "
        ' 
        ' lblUnitAirflow
        ' 
        lblUnitAirflow.AutoSize = True
        lblUnitAirflow.Location = New Point(12, 36)
        lblUnitAirflow.Name = "lblUnitAirflow"
        lblUnitAirflow.Size = New Size(87, 15)
        lblUnitAirflow.TabIndex = 45
        lblUnitAirflow.Text = "                    "
        ' 
        ' lblUnitTemp1
        ' 
        lblUnitTemp1.AutoSize = True
        lblUnitTemp1.Location = New Point(12, 83)
        lblUnitTemp1.Name = "lblUnitTemp1"
        lblUnitTemp1.Size = New Size(64, 15)
        lblUnitTemp1.TabIndex = 5
        lblUnitTemp1.Text = "Fahrenheit"
        ' 
        ' lblUnitBaro1
        ' 
        lblUnitBaro1.AutoSize = True
        lblUnitBaro1.Location = New Point(13, 258)
        lblUnitBaro1.Name = "lblUnitBaro1"
        lblUnitBaro1.Size = New Size(69, 15)
        lblUnitBaro1.TabIndex = 4
        lblUnitBaro1.Text = "In of H2O1"
        ' 
        ' lblUnitRH1
        ' 
        lblUnitRH1.AutoSize = True
        lblUnitRH1.Location = New Point(12, 64)
        lblUnitRH1.Name = "lblUnitRH1"
        lblUnitRH1.Size = New Size(16, 15)
        lblUnitRH1.TabIndex = 2
        lblUnitRH1.Text = "%"
        ' 
        ' lblUnitElevation1
        ' 
        lblUnitElevation1.AutoSize = True
        lblUnitElevation1.Location = New Point(12, 243)
        lblUnitElevation1.Name = "lblUnitElevation1"
        lblUnitElevation1.Size = New Size(20, 15)
        lblUnitElevation1.TabIndex = 49
        lblUnitElevation1.Text = "ft"
        ' 
        ' lblUnitRH2
        ' 
        lblUnitRH2.AutoSize = True
        lblUnitRH2.Location = New Point(12, 64)
        lblUnitRH2.Name = "lblUnitRH2"
        lblUnitRH2.Size = New Size(16, 15)
        lblUnitRH2.TabIndex = 15
        lblUnitRH2.Text = "%"
        ' 
        ' lblUnitTemp2
        ' 
        lblUnitTemp2.AutoSize = True
        lblUnitTemp2.Location = New Point(12, 83)
        lblUnitTemp2.Name = "lblUnitTemp2"
        lblUnitTemp2.Size = New Size(64, 15)
        lblUnitTemp2.TabIndex = 13
        lblUnitTemp2.Text = "Fahrenheit"
        ' 
        ' lblUnitBaro2
        ' 
        lblUnitBaro2.AutoSize = True
        lblUnitBaro2.Location = New Point(13, 206)
        lblUnitBaro2.Name = "lblUnitBaro2"
        lblUnitBaro2.Size = New Size(69, 15)
        lblUnitBaro2.TabIndex = 12
        lblUnitBaro2.Text = "In of H2O1"
        ' 
        ' lblUnitElevation2
        ' 
        lblUnitElevation2.AutoSize = True
        lblUnitElevation2.Location = New Point(12, 188)
        lblUnitElevation2.Name = "lblUnitElevation2"
        lblUnitElevation2.Size = New Size(20, 15)
        lblUnitElevation2.TabIndex = 27
        lblUnitElevation2.Text = "ft"
        ' 
        ' lblUnitPressureChange
        ' 
        lblUnitPressureChange.AutoSize = True
        lblUnitPressureChange.Location = New Point(12, 322)
        lblUnitPressureChange.Name = "lblUnitPressureChange"
        lblUnitPressureChange.Size = New Size(78, 15)
        lblUnitPressureChange.TabIndex = 9
        lblUnitPressureChange.Text = "lbf per sq ft"
        ' 
        ' lblUnitFriction
        ' 
        lblUnitFriction.AutoSize = True
        lblUnitFriction.Location = New Point(12, 406)
        lblUnitFriction.Name = "lblUnitFriction"
        lblUnitFriction.Size = New Size(0, 15)
        lblUnitFriction.TabIndex = 8
        ' 
        ' lblUnitFixed
        ' 
        lblUnitFixed.AutoSize = True
        lblUnitFixed.Location = New Point(12, 578)
        lblUnitFixed.Name = "lblUnitFixed"
        lblUnitFixed.Size = New Size(87, 15)
        lblUnitFixed.TabIndex = 18
        lblUnitFixed.Text = "                    "
        ' 
        ' lblUnitLinear
        ' 
        lblUnitLinear.AutoSize = True
        lblUnitLinear.Location = New Point(12, 556)
        lblUnitLinear.Name = "lblUnitLinear"
        lblUnitLinear.Size = New Size(87, 15)
        lblUnitLinear.TabIndex = 19
        lblUnitLinear.Text = "                    "
        ' 
        ' lblUnitWB1
        ' 
        lblUnitWB1.AutoSize = True
        lblUnitWB1.Location = New Point(136, 84)
        lblUnitWB1.Name = "lblUnitWB1"
        lblUnitWB1.Size = New Size(39, 15)
        lblUnitWB1.TabIndex = 54
        lblUnitWB1.Text = "     °F1"
        ' 
        ' txtTempWetUp
        ' 
        txtTempWetUp.Location = New Point(129, 105)
        txtTempWetUp.Name = "txtTempWetUp"
        txtTempWetUp.Size = New Size(73, 23)
        txtTempWetUp.TabIndex = 53
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New Point(1, 107)
        Label11.Name = "Label11"
        Label11.Size = New Size(62, 15)
        Label11.TabIndex = 52
        Label11.Text = "Wet bulb (1)"
        ' 
        ' txtTempWetLow
        ' 
        txtTempWetLow.Location = New Point(129, 73)
        txtTempWetLow.Name = "txtTempWetLow"
        txtTempWetLow.Size = New Size(73, 23)
        txtTempWetLow.TabIndex = 56
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(1, 75)
        Label12.Name = "Label12"
        Label12.Size = New Size(40, 15)
        Label12.TabIndex = 55
        Label12.Text = "DB (BKT)"
        ' 
        ' lblUnitWB2
        ' 
        lblUnitWB2.AutoSize = True
        lblUnitWB2.Location = New Point(136, 76)
        lblUnitWB2.Name = "lblUnitWB2"
        lblUnitWB2.Size = New Size(40, 15)
        lblUnitWB2.TabIndex = 57
        lblUnitWB2.Text = "     °F1"
        ' 
        ' lblUnitRoughness
        ' 
        lblUnitRoughness.AutoSize = True
        lblUnitRoughness.Location = New Point(25, 380)
        lblUnitRoughness.Name = "lblUnitRoughness"
        lblUnitRoughness.Size = New Size(0, 15)
        lblUnitRoughness.TabIndex = 62
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Location = New Point(1, 380)
        Label15.Name = "Label15"
        Label15.Size = New Size(62, 15)
        Label15.TabIndex = 61
        Label15.Text = "Roughness"
        ' 
        ' txtRoughness
        ' 
        txtRoughness.Location = New Point(129, 375)
        txtRoughness.Name = "txtRoughness"
        txtRoughness.Size = New Size(73, 23)
        txtRoughness.TabIndex = 60
        ' 
        ' lblUnitDarcyWeisbach
        ' 
        lblUnitDarcyWeisbach.AutoSize = True
        lblUnitDarcyWeisbach.Location = New Point(25, 352)
        lblUnitDarcyWeisbach.Name = "lblUnitDarcyWeisbach"
        lblUnitDarcyWeisbach.Size = New Size(0, 15)
        lblUnitDarcyWeisbach.TabIndex = 65
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Location = New Point(1, 352)
        Label13.Name = "Label13"
        Label13.Size = New Size(96, 15)
        Label13.TabIndex = 64
        Label13.Text = "Darcy Weisbach"
        ' 
        ' txtDarcyWeisbach
        ' 
        txtDarcyWeisbach.Location = New Point(129, 347)
        txtDarcyWeisbach.Name = "txtDarcyWeisbach"
        txtDarcyWeisbach.Size = New Size(73, 23)
        txtDarcyWeisbach.TabIndex = 63
        ' 
        ' dlgSurveyBaro
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New Size(234, 618)
        Controls.Add(lblUnitRoughness)
        Controls.Add(Label15)
        Controls.Add(txtRoughness)
        Controls.Add(lblUnitDarcyWeisbach)
        Controls.Add(Label13)
        Controls.Add(txtDarcyWeisbach)
        Controls.Add(lblUnitTemp2)
        Controls.Add(lblUnitFixed)
        Controls.Add(lblUnitLinear)
        Controls.Add(lblUnitFriction)
        Controls.Add(lblUnitWB2)
        Controls.Add(txtTempWetLow)
        Controls.Add(Label12)
        Controls.Add(txtTempWetUp)
        Controls.Add(Label11)
        Controls.Add(lblUnitWB1)
        Controls.Add(LblResLinear)
        Controls.Add(txtResistanceLinear)
        Controls.Add(txtFriction)
        Controls.Add(lblFixed)
        Controls.Add(txtFixed)
        Controls.Add(TableLayoutPanel1)
        Controls.Add(grpLower)
        Controls.Add(GroupBox3)
        Controls.Add(GroupBox2)
        Controls.Add(GroupBox4)
        Controls.Add(txtPressureChange)
        Controls.Add(GroupBox1)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        MaximizeBox = False
        MinimizeBox = False
        Name = "dlgSurveyBaro"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Time Dependent Barometeric Pressure"
        TopMost = True
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        grpLower.ResumeLayout(False)
        grpLower.PerformLayout()
        TableLayoutPanel1.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtPerimeter As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtArea As TextBox
    Friend WithEvents OptPQ As RadioButton
    Friend WithEvents optFixK As RadioButton
    Friend WithEvents txtTempLow As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtPressureChange As TextBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents LblAirflow As Label
    Friend WithEvents txtAirflow As TextBox
    Friend WithEvents LblLength As Label
    Friend WithEvents txtLength As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents optFixedR As RadioButton
    Friend WithEvents optLinearR As RadioButton
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txtRHHigh As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtTempUp As TextBox
    Friend WithEvents txtElevation1 As TextBox
    Friend WithEvents txtPressureUpper As TextBox
    Friend WithEvents LblPressure As Label
    Friend WithEvents lblElevation1 As Label
    Friend WithEvents txtRHLow As TextBox
    Friend WithEvents grpLower As GroupBox
    Friend WithEvents txtElevation2 As TextBox
    Friend WithEvents txtPressureLower As TextBox
    Friend WithEvents lblFriction As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents txtFixed As TextBox
    Friend WithEvents lblFixed As Label
    Friend WithEvents LblResLinear As Label
    Friend WithEvents txtFriction As TextBox
    Friend WithEvents txtResistanceLinear As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblUnitPerimeter As Label
    Friend WithEvents lblUnitArea As Label
    Friend WithEvents lblUnitLength As Label
    Friend WithEvents lblUnitAirflow As Label
    Friend WithEvents lblUnitTemp1 As Label
    Friend WithEvents lblUnitBaro1 As Label
    Friend WithEvents lblUnitRH1 As Label
    Friend WithEvents lblUnitElevation1 As Label
    Friend WithEvents lblUnitRH2 As Label
    Friend WithEvents lblUnitTemp2 As Label
    Friend WithEvents lblUnitBaro2 As Label
    Friend WithEvents lblUnitElevation2 As Label
    Friend WithEvents lblUnitPressureChange As Label
    Friend WithEvents lblUnitFriction As Label
    Friend WithEvents lblUnitFixed As Label
    Friend WithEvents lblUnitLinear As Label
    Friend WithEvents lblUnitWB1 As Label
    Friend WithEvents txtTempWetUp As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents txtTempWetLow As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents lblUnitWB2 As Label
    Friend WithEvents lblUnitRoughness As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents txtRoughness As TextBox
    Friend WithEvents lblUnitDarcyWeisbach As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtDarcyWeisbach As TextBox
End Class
