<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmHeatEvent
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.nmStartTime = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nmEndTime = New System.Windows.Forms.NumericUpDown()
        Me.lblUnitKGHOUR = New System.Windows.Forms.Label()
        Me.cmbHeatPreset = New System.Windows.Forms.ComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblUnitC1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkFuelConstrained = New System.Windows.Forms.CheckBox()
        Me.lblEventName = New System.Windows.Forms.Label()
        Me.txtEventName = New System.Windows.Forms.TextBox()
        Me.cmbBurnList1 = New System.Windows.Forms.ComboBox()
        Me.grpFire = New System.Windows.Forms.GroupBox()
        Me.nmBurnStart = New System.Windows.Forms.NumericUpDown()
        Me.nmBurnEnd = New System.Windows.Forms.NumericUpDown()
        Me.cmbResistance = New System.Windows.Forms.ComboBox()
        Me.lblkWEnd = New System.Windows.Forms.Label()
        Me.lblkWStart = New System.Windows.Forms.Label()
        Me.btnRemoveHeat = New System.Windows.Forms.Button()
        Me.btnRemoveResistance = New System.Windows.Forms.Button()
        Me.lblUnitKW = New System.Windows.Forms.Label()
        Me.chkTempStart = New System.Windows.Forms.CheckBox()
        Me.nmDBStart = New System.Windows.Forms.NumericUpDown()
        Me.nmWBStart = New System.Windows.Forms.NumericUpDown()
        Me.btnGasDelete = New System.Windows.Forms.Button()
        Me.cmbGas = New System.Windows.Forms.ComboBox()
        Me.GrpGas = New System.Windows.Forms.GroupBox()
        Me.nmGasStart = New System.Windows.Forms.NumericUpDown()
        Me.nmGasEnd = New System.Windows.Forms.NumericUpDown()
        Me.gasLinearLabel = New System.Windows.Forms.Label()
        Me.btnFuel = New System.Windows.Forms.Button()
        Me.btnHeat = New System.Windows.Forms.Button()
        Me.btnGas = New System.Windows.Forms.Button()
        Me.btnResistance = New System.Windows.Forms.Button()
        Me.grpHeat = New System.Windows.Forms.GroupBox()
        Me.grpResistance = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkGasLinear = New System.Windows.Forms.CheckBox()
        Me.lblUnitC2 = New System.Windows.Forms.Label()
        Me.chkTempEnd = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnRemoveFuel = New System.Windows.Forms.Button()
        Me.nmDBFinish = New System.Windows.Forms.NumericUpDown()
        Me.nmWBFinish = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nmBurnPart3 = New System.Windows.Forms.NumericUpDown()
        Me.nmBurnPart2 = New System.Windows.Forms.NumericUpDown()
        Me.nmBurnPart1 = New System.Windows.Forms.NumericUpDown()
        Me.cmbBurnList3 = New System.Windows.Forms.ComboBox()
        Me.cmbBurnList2 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnRemoveFuel3 = New System.Windows.Forms.Button()
        Me.btnRemoveFuel2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPowerCurve = New System.Windows.Forms.Label()
        Me.nmPower = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblUnitDust = New System.Windows.Forms.Label()
        Me.lblUnitSmoke = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.nmDustStart = New System.Windows.Forms.NumericUpDown()
        Me.nmDustEnd = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.nmSmokeStart = New System.Windows.Forms.NumericUpDown()
        Me.nmSmokeEnd = New System.Windows.Forms.NumericUpDown()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lblUnitExplosive = New System.Windows.Forms.Label()
        Me.nmExplosive = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxH2 = New System.Windows.Forms.TextBox()
        Me.TextBoxH1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnRemoveFan = New System.Windows.Forms.Button()
        Me.picFanOnOff = New System.Windows.Forms.PictureBox()
        Me.grpFans = New System.Windows.Forms.GroupBox()
        Me.nmFanSpeed = New System.Windows.Forms.NumericUpDown()
        Me.chkFanRev = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRemoveFixedFlow = New System.Windows.Forms.Button()
        Me.pictFixedOnOff = New System.Windows.Forms.PictureBox()
        Me.grpFixed = New System.Windows.Forms.GroupBox()
        Me.cmbMassVolumeFlow = New System.Windows.Forms.ComboBox()
        Me.lblUnitPressure = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nmFixedPresStart = New System.Windows.Forms.NumericUpDown()
        Me.nmFixedPresEnd = New System.Windows.Forms.NumericUpDown()
        Me.lblFixedPressure = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nmFixFlowStart = New System.Windows.Forms.NumericUpDown()
        Me.nmFixFlowEnd = New System.Windows.Forms.NumericUpDown()
        Me.lblFixedFlow = New System.Windows.Forms.Label()
        Me.TextBoxS1 = New System.Windows.Forms.TextBox()
        Me.TextBoxM1 = New System.Windows.Forms.TextBox()
        Me.TextBoxS2 = New System.Windows.Forms.TextBox()
        Me.TextBoxM2 = New System.Windows.Forms.TextBox()
        Me.cmbFixThresholdMethod = New VentsimUI.ComboBoxSeperator()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.chkGasInjection = New System.Windows.Forms.CheckBox()
        Me.nmGasInjectStart = New System.Windows.Forms.NumericUpDown()
        Me.gasInjectionLabel = New System.Windows.Forms.Label()
        Me.nmGasInjectEnd = New System.Windows.Forms.NumericUpDown()
        Me.btnRegulatorTargetFlow = New System.Windows.Forms.Button()
        Me.lblUnitRegulatorTargetFlow = New System.Windows.Forms.Label()
        Me.nmRegulatorTargetFlow = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblUnitRegulatorOpening = New System.Windows.Forms.Label()
        Me.lblUnitOrificeArea = New System.Windows.Forms.Label()
        Me.nmRegulatorOpening = New System.Windows.Forms.NumericUpDown()
        Me.btnRemoveRegulatorOpening = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.nmOrificeArea = New System.Windows.Forms.NumericUpDown()
        Me.btnRemoveOrificeArea = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.nmBatteryPart3 = New System.Windows.Forms.NumericUpDown()
        Me.nmBatteryPart2 = New System.Windows.Forms.NumericUpDown()
        Me.nmBatteryPart1 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblUnitKWHPERHOUR = New System.Windows.Forms.Label()
        Me.nmBatteryEnd = New System.Windows.Forms.NumericUpDown()
        Me.nmBatteryStart = New System.Windows.Forms.NumericUpDown()
        CType(Me.nmStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmEndTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFire.SuspendLayout()
        CType(Me.nmBurnStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBurnEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmDBStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmWBStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpGas.SuspendLayout()
        CType(Me.nmGasStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmGasEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHeat.SuspendLayout()
        Me.grpResistance.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.nmDBFinish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmWBFinish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBurnPart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBurnPart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBurnPart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.nmPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nmDustStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmDustEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmSmokeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmSmokeEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmExplosive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFanOnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFans.SuspendLayout()
        CType(Me.nmFanSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictFixedOnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFixed.SuspendLayout()
        CType(Me.nmFixedPresStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmFixedPresEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmFixFlowStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmFixFlowEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmGasInjectStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmGasInjectEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmRegulatorTargetFlow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmRegulatorOpening, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmOrificeArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBatteryPart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBatteryPart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBatteryPart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBatteryEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmBatteryStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nmStartTime
        '
        Me.nmStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmStartTime.Location = New System.Drawing.Point(112, 11)
        Me.nmStartTime.Margin = New System.Windows.Forms.Padding(1)
        Me.nmStartTime.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmStartTime.Name = "nmStartTime"
        Me.nmStartTime.Size = New System.Drawing.Size(88, 22)
        Me.nmStartTime.TabIndex = 1
        Me.nmStartTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(243, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 20)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Power"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(6, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 20)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Time Range"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmEndTime
        '
        Me.nmEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmEndTime.Location = New System.Drawing.Point(231, 11)
        Me.nmEndTime.Margin = New System.Windows.Forms.Padding(1)
        Me.nmEndTime.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmEndTime.Name = "nmEndTime"
        Me.nmEndTime.Size = New System.Drawing.Size(88, 22)
        Me.nmEndTime.TabIndex = 2
        Me.nmEndTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblUnitKGHOUR
        '
        Me.lblUnitKGHOUR.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitKGHOUR.Location = New System.Drawing.Point(321, 12)
        Me.lblUnitKGHOUR.Name = "lblUnitKGHOUR"
        Me.lblUnitKGHOUR.Size = New System.Drawing.Size(72, 20)
        Me.lblUnitKGHOUR.TabIndex = 82
        Me.lblUnitKGHOUR.Text = "kg/hour"
        Me.lblUnitKGHOUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbHeatPreset
        '
        Me.cmbHeatPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHeatPreset.FormattingEnabled = True
        Me.cmbHeatPreset.Location = New System.Drawing.Point(119, 12)
        Me.cmbHeatPreset.Name = "cmbHeatPreset"
        Me.cmbHeatPreset.Size = New System.Drawing.Size(346, 22)
        Me.cmbHeatPreset.TabIndex = 1
        Me.cmbHeatPreset.Text = "Select Heat Preset"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(134, 740)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(91, 23)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(249, 740)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(91, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblUnitC1
        '
        Me.lblUnitC1.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitC1.Location = New System.Drawing.Point(42, 12)
        Me.lblUnitC1.Name = "lblUnitC1"
        Me.lblUnitC1.Size = New System.Drawing.Size(72, 20)
        Me.lblUnitC1.TabIndex = 83
        Me.lblUnitC1.Text = "°C"
        Me.lblUnitC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        '
        'chkFuelConstrained
        '
        Me.chkFuelConstrained.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFuelConstrained.Location = New System.Drawing.Point(23, 65)
        Me.chkFuelConstrained.Name = "chkFuelConstrained"
        Me.chkFuelConstrained.Size = New System.Drawing.Size(401, 21)
        Me.chkFuelConstrained.TabIndex = 5
        Me.chkFuelConstrained.Text = "Fuel Constrain Temperature and heat as energy released vs fuel burnt"
        Me.chkFuelConstrained.UseVisualStyleBackColor = True
        '
        'lblEventName
        '
        Me.lblEventName.AutoSize = True
        Me.lblEventName.Location = New System.Drawing.Point(25, 9)
        Me.lblEventName.Name = "lblEventName"
        Me.lblEventName.Size = New System.Drawing.Size(70, 16)
        Me.lblEventName.TabIndex = 87
        Me.lblEventName.Text = "Event Name"
        Me.lblEventName.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtEventName
        '
        Me.txtEventName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEventName.Location = New System.Drawing.Point(101, 5)
        Me.txtEventName.Name = "txtEventName"
        Me.txtEventName.Size = New System.Drawing.Size(313, 22)
        Me.txtEventName.TabIndex = 88
        '
        'cmbBurnList1
        '
        Me.cmbBurnList1.Location = New System.Drawing.Point(218, 74)
        Me.cmbBurnList1.Name = "cmbBurnList1"
        Me.cmbBurnList1.Size = New System.Drawing.Size(135, 24)
        Me.cmbBurnList1.TabIndex = 9
        Me.cmbBurnList1.Text = "None"
        '
        'grpFire
        '
        Me.grpFire.Controls.Add(Me.nmBurnStart)
        Me.grpFire.Controls.Add(Me.nmBurnEnd)
        Me.grpFire.Location = New System.Drawing.Point(14, 47)
        Me.grpFire.Name = "grpFire"
        Me.grpFire.Size = New System.Drawing.Size(429, 49)
        Me.grpFire.TabIndex = 3
        Me.grpFire.TabStop = False
        '
        'nmBurnStart
        '
        Me.nmBurnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBurnStart.Location = New System.Drawing.Point(112, 11)
        Me.nmBurnStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBurnStart.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmBurnStart.Name = "nmBurnStart"
        Me.nmBurnStart.Size = New System.Drawing.Size(88, 22)
        Me.nmBurnStart.TabIndex = 1
        Me.nmBurnStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmBurnEnd
        '
        Me.nmBurnEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBurnEnd.Location = New System.Drawing.Point(231, 11)
        Me.nmBurnEnd.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBurnEnd.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmBurnEnd.Name = "nmBurnEnd"
        Me.nmBurnEnd.Size = New System.Drawing.Size(88, 22)
        Me.nmBurnEnd.TabIndex = 2
        Me.nmBurnEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbResistance
        '
        Me.cmbResistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbResistance.FormattingEnabled = True
        Me.cmbResistance.Location = New System.Drawing.Point(119, 12)
        Me.cmbResistance.Name = "cmbResistance"
        Me.cmbResistance.Size = New System.Drawing.Size(345, 22)
        Me.cmbResistance.TabIndex = 1
        '
        'lblkWEnd
        '
        Me.lblkWEnd.BackColor = System.Drawing.Color.Transparent
        Me.lblkWEnd.Location = New System.Drawing.Point(91, 43)
        Me.lblkWEnd.Name = "lblkWEnd"
        Me.lblkWEnd.Size = New System.Drawing.Size(72, 21)
        Me.lblkWEnd.TabIndex = 94
        Me.lblkWEnd.Text = "@ Finish"
        Me.lblkWEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkWStart
        '
        Me.lblkWStart.BackColor = System.Drawing.Color.Transparent
        Me.lblkWStart.Location = New System.Drawing.Point(226, 43)
        Me.lblkWStart.Name = "lblkWStart"
        Me.lblkWStart.Size = New System.Drawing.Size(97, 21)
        Me.lblkWStart.TabIndex = 95
        Me.lblkWStart.Text = "@ Start"
        Me.lblkWStart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRemoveHeat
        '
        Me.btnRemoveHeat.Location = New System.Drawing.Point(64, 10)
        Me.btnRemoveHeat.Name = "btnRemoveHeat"
        Me.btnRemoveHeat.Size = New System.Drawing.Size(44, 24)
        Me.btnRemoveHeat.TabIndex = 103
        Me.btnRemoveHeat.Text = "Heat"
        Me.btnRemoveHeat.UseVisualStyleBackColor = True
        '
        'btnRemoveResistance
        '
        Me.btnRemoveResistance.Location = New System.Drawing.Point(58, 8)
        Me.btnRemoveResistance.Name = "btnRemoveResistance"
        Me.btnRemoveResistance.Size = New System.Drawing.Size(44, 24)
        Me.btnRemoveResistance.TabIndex = 104
        Me.btnRemoveResistance.Text = "Resist"
        Me.btnRemoveResistance.UseVisualStyleBackColor = True
        '
        'lblUnitKW
        '
        Me.lblUnitKW.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitKW.Location = New System.Drawing.Point(6, 43)
        Me.lblUnitKW.Name = "lblUnitKW"
        Me.lblUnitKW.Size = New System.Drawing.Size(72, 21)
        Me.lblUnitKW.TabIndex = 105
        Me.lblUnitKW.Text = "kW"
        Me.lblUnitKW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTempStart
        '
        Me.chkTempStart.AutoCheck = False
        Me.chkTempStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTempStart.Location = New System.Drawing.Point(116, 89)
        Me.chkTempStart.Name = "chkTempStart"
        Me.chkTempStart.Size = New System.Drawing.Size(166, 21)
        Me.chkTempStart.TabIndex = 108
        Me.chkTempStart.Text = "Fix Temperature and heat"
        Me.chkTempStart.UseVisualStyleBackColor = True
        '
        'nmDBStart
        '
        Me.nmDBStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmDBStart.Location = New System.Drawing.Point(76, 11)
        Me.nmDBStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmDBStart.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmDBStart.Name = "nmDBStart"
        Me.nmDBStart.Size = New System.Drawing.Size(60, 22)
        Me.nmDBStart.TabIndex = 1
        Me.nmDBStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmWBStart
        '
        Me.nmWBStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmWBStart.Location = New System.Drawing.Point(222, 11)
        Me.nmWBStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmWBStart.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmWBStart.Name = "nmWBStart"
        Me.nmWBStart.Size = New System.Drawing.Size(60, 22)
        Me.nmWBStart.TabIndex = 110
        Me.nmWBStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGasDelete
        '
        Me.btnGasDelete.Location = New System.Drawing.Point(31, 8)
        Me.btnGasDelete.Name = "btnGasDelete"
        Me.btnGasDelete.Size = New System.Drawing.Size(44, 24)
        Me.btnGasDelete.TabIndex = 112
        Me.btnGasDelete.Text = "Del"
        Me.btnGasDelete.UseVisualStyleBackColor = True
        '
        'cmbGas
        '
        Me.cmbGas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGas.FormattingEnabled = True
        Me.cmbGas.Location = New System.Drawing.Point(95, 8)
        Me.cmbGas.Name = "cmbGas"
        Me.cmbGas.Size = New System.Drawing.Size(369, 22)
        Me.cmbGas.TabIndex = 111
        Me.cmbGas.Text = "None"
        '
        'GrpGas
        '
        Me.GrpGas.Controls.Add(Me.nmGasStart)
        Me.GrpGas.Controls.Add(Me.nmGasEnd)
        Me.GrpGas.Enabled = False
        Me.GrpGas.Location = New System.Drawing.Point(14, 39)
        Me.GrpGas.Name = "GrpGas"
        Me.GrpGas.Size = New System.Drawing.Size(429, 50)
        Me.GrpGas.TabIndex = 10
        Me.GrpGas.TabStop = False
        '
        'nmGasStart
        '
        Me.nmGasStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmGasStart.Location = New System.Drawing.Point(112, 11)
        Me.nmGasStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmGasStart.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nmGasStart.Name = "nmGasStart"
        Me.nmGasStart.Size = New System.Drawing.Size(88, 22)
        Me.nmGasStart.TabIndex = 1
        Me.nmGasStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmGasEnd
        '
        Me.nmGasEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmGasEnd.Location = New System.Drawing.Point(231, 11)
        Me.nmGasEnd.Margin = New System.Windows.Forms.Padding(1)
        Me.nmGasEnd.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nmGasEnd.Name = "nmGasEnd"
        Me.nmGasEnd.Size = New System.Drawing.Size(88, 22)
        Me.nmGasEnd.TabIndex = 2
        Me.nmGasEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gasLinearLabel
        '
        Me.gasLinearLabel.BackColor = System.Drawing.Color.Transparent
        Me.gasLinearLabel.Location = New System.Drawing.Point(31, 72)
        Me.gasLinearLabel.Name = "gasLinearLabel"
        Me.gasLinearLabel.Size = New System.Drawing.Size(302, 21)
        Me.gasLinearLabel.TabIndex = 121
        Me.gasLinearLabel.Text = "Gas Linear"
        Me.gasLinearLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFuel
        '
        Me.btnFuel.Location = New System.Drawing.Point(297, 166)
        Me.btnFuel.Name = "btnFuel"
        Me.btnFuel.Size = New System.Drawing.Size(44, 24)
        Me.btnFuel.TabIndex = 140
        Me.btnFuel.Text = "Fuel"
        Me.btnFuel.UseVisualStyleBackColor = True
        Me.btnFuel.Visible = False
        '
        'btnHeat
        '
        Me.btnHeat.Location = New System.Drawing.Point(16, 9)
        Me.btnHeat.Name = "btnHeat"
        Me.btnHeat.Size = New System.Drawing.Size(44, 24)
        Me.btnHeat.TabIndex = 141
        Me.btnHeat.Text = "Heat"
        Me.btnHeat.UseVisualStyleBackColor = True
        '
        'btnGas
        '
        Me.btnGas.Location = New System.Drawing.Point(16, 9)
        Me.btnGas.Name = "btnGas"
        Me.btnGas.Size = New System.Drawing.Size(44, 24)
        Me.btnGas.TabIndex = 142
        Me.btnGas.Text = "Gas"
        Me.btnGas.UseVisualStyleBackColor = True
        '
        'btnResistance
        '
        Me.btnResistance.Location = New System.Drawing.Point(16, 9)
        Me.btnResistance.Name = "btnResistance"
        Me.btnResistance.Size = New System.Drawing.Size(44, 24)
        Me.btnResistance.TabIndex = 143
        Me.btnResistance.Text = "Resist"
        Me.btnResistance.UseVisualStyleBackColor = True
        '
        'grpHeat
        '
        Me.grpHeat.Controls.Add(Me.lblUnitKW)
        Me.grpHeat.Controls.Add(Me.btnRemoveHeat)
        Me.grpHeat.Controls.Add(Me.cmbHeatPreset)
        Me.grpHeat.Location = New System.Drawing.Point(2, 113)
        Me.grpHeat.Name = "grpHeat"
        Me.grpHeat.Size = New System.Drawing.Size(470, 41)
        Me.grpHeat.TabIndex = 111
        Me.grpHeat.TabStop = False
        '
        'grpResistance
        '
        Me.grpResistance.Controls.Add(Me.btnRemoveResistance)
        Me.grpResistance.Controls.Add(Me.cmbResistance)
        Me.grpResistance.Location = New System.Drawing.Point(2, 158)
        Me.grpResistance.Name = "grpResistance"
        Me.grpResistance.Size = New System.Drawing.Size(470, 41)
        Me.grpResistance.TabIndex = 112
        Me.grpResistance.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkGasLinear)
        Me.Panel1.Location = New System.Drawing.Point(0, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(471, 125)
        Me.Panel1.TabIndex = 114
        Me.Panel1.Visible = False
        '
        'chkGasLinear
        '
        Me.chkGasLinear.Location = New System.Drawing.Point(5, 20)
        Me.chkGasLinear.Name = "chkGasLinear"
        Me.chkGasLinear.Size = New System.Drawing.Size(413, 81)
        Me.chkGasLinear.TabIndex = 1
        Me.chkGasLinear.Text = "Gas emitted proportional to heat"
        Me.chkGasLinear.UseVisualStyleBackColor = True
        '
        'lblUnitC2
        '
        Me.lblUnitC2.AutoSize = True
        Me.lblUnitC2.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitC2.Location = New System.Drawing.Point(353, 15)
        Me.lblUnitC2.Name = "lblUnitC2"
        Me.lblUnitC2.Size = New System.Drawing.Size(18, 16)
        Me.lblUnitC2.TabIndex = 117
        Me.lblUnitC2.Text = "°C"
        Me.lblUnitC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTempEnd
        '
        Me.chkTempEnd.AutoCheck = False
        Me.chkTempEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTempEnd.Location = New System.Drawing.Point(282, 89)
        Me.chkTempEnd.Name = "chkTempEnd"
        Me.chkTempEnd.Size = New System.Drawing.Size(53, 21)
        Me.chkTempEnd.TabIndex = 109
        Me.chkTempEnd.Text = "Fix"
        Me.chkTempEnd.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(187, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 21)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Wet Bulb @ Start"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(341, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 21)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Keep"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(25, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 21)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "Dry Bulb @ Start"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRemoveFuel
        '
        Me.btnRemoveFuel.Location = New System.Drawing.Point(16, 9)
        Me.btnRemoveFuel.Name = "btnRemoveFuel"
        Me.btnRemoveFuel.Size = New System.Drawing.Size(44, 24)
        Me.btnRemoveFuel.TabIndex = 139
        Me.btnRemoveFuel.Text = "Fuel"
        Me.btnRemoveFuel.UseVisualStyleBackColor = True
        '
        'nmDBFinish
        '
        Me.nmDBFinish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmDBFinish.Location = New System.Drawing.Point(79, 13)
        Me.nmDBFinish.Margin = New System.Windows.Forms.Padding(1)
        Me.nmDBFinish.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmDBFinish.Name = "nmDBFinish"
        Me.nmDBFinish.Size = New System.Drawing.Size(60, 22)
        Me.nmDBFinish.TabIndex = 144
        Me.nmDBFinish.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmWBFinish
        '
        Me.nmWBFinish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmWBFinish.Location = New System.Drawing.Point(222, 13)
        Me.nmWBFinish.Margin = New System.Windows.Forms.Padding(1)
        Me.nmWBFinish.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmWBFinish.Name = "nmWBFinish"
        Me.nmWBFinish.Size = New System.Drawing.Size(60, 22)
        Me.nmWBFinish.TabIndex = 145
        Me.nmWBFinish.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(6, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 21)
        Me.Label10.TabIndex = 148
        Me.Label10.Text = "Fuel Sum"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(187, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 21)
        Me.Label9.TabIndex = 149
        Me.Label9.Text = "%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(172, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 21)
        Me.Label8.TabIndex = 150
        Me.Label8.Text = "Part 1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmBurnPart3
        '
        Me.nmBurnPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBurnPart3.Location = New System.Drawing.Point(101, 43)
        Me.nmBurnPart3.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBurnPart3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmBurnPart3.Name = "nmBurnPart3"
        Me.nmBurnPart3.Size = New System.Drawing.Size(88, 22)
        Me.nmBurnPart3.TabIndex = 152
        Me.nmBurnPart3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmBurnPart2
        '
        Me.nmBurnPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBurnPart2.Location = New System.Drawing.Point(101, 15)
        Me.nmBurnPart2.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBurnPart2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmBurnPart2.Name = "nmBurnPart2"
        Me.nmBurnPart2.Size = New System.Drawing.Size(88, 22)
        Me.nmBurnPart2.TabIndex = 151
        Me.nmBurnPart2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmBurnPart1
        '
        Me.nmBurnPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBurnPart1.Location = New System.Drawing.Point(101, 43)
        Me.nmBurnPart1.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBurnPart1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmBurnPart1.Name = "nmBurnPart1"
        Me.nmBurnPart1.Size = New System.Drawing.Size(88, 22)
        Me.nmBurnPart1.TabIndex = 148
        Me.nmBurnPart1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbBurnList3
        '
        Me.cmbBurnList3.Location = New System.Drawing.Point(219, 43)
        Me.cmbBurnList3.Name = "cmbBurnList3"
        Me.cmbBurnList3.Size = New System.Drawing.Size(135, 24)
        Me.cmbBurnList3.TabIndex = 154
        Me.cmbBurnList3.Text = "None"
        '
        'cmbBurnList2
        '
        Me.cmbBurnList2.Location = New System.Drawing.Point(219, 15)
        Me.cmbBurnList2.Name = "cmbBurnList2"
        Me.cmbBurnList2.Size = New System.Drawing.Size(135, 24)
        Me.cmbBurnList2.TabIndex = 153
        Me.cmbBurnList2.Text = "None"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(171, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 21)
        Me.Label11.TabIndex = 155
        Me.Label11.Text = "Part 3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRemoveFuel3
        '
        Me.btnRemoveFuel3.Location = New System.Drawing.Point(28, 8)
        Me.btnRemoveFuel3.Name = "btnRemoveFuel3"
        Me.btnRemoveFuel3.Size = New System.Drawing.Size(31, 24)
        Me.btnRemoveFuel3.TabIndex = 140
        Me.btnRemoveFuel3.Text = "Fuel"
        Me.btnRemoveFuel3.UseVisualStyleBackColor = True
        '
        'btnRemoveFuel2
        '
        Me.btnRemoveFuel2.Location = New System.Drawing.Point(31, 9)
        Me.btnRemoveFuel2.Name = "btnRemoveFuel2"
        Me.btnRemoveFuel2.Size = New System.Drawing.Size(31, 24)
        Me.btnRemoveFuel2.TabIndex = 140
        Me.btnRemoveFuel2.Text = "Fuel"
        Me.btnRemoveFuel2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblPowerCurve, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.nmPower, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(7, 670)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(465, 29)
        Me.TableLayoutPanel2.TabIndex = 155
        '
        'lblPowerCurve
        '
        Me.lblPowerCurve.AutoSize = True
        Me.lblPowerCurve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPowerCurve.Location = New System.Drawing.Point(3, 0)
        Me.lblPowerCurve.Name = "lblPowerCurve"
        Me.lblPowerCurve.Size = New System.Drawing.Size(157, 29)
        Me.lblPowerCurve.TabIndex = 1
        Me.lblPowerCurve.Text = "Power Curve (%)"
        Me.lblPowerCurve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmPower
        '
        Me.nmPower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nmPower.Location = New System.Drawing.Point(166, 3)
        Me.nmPower.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nmPower.Name = "nmPower"
        Me.nmPower.Size = New System.Drawing.Size(296, 22)
        Me.nmPower.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblUnitDust)
        Me.GroupBox2.Controls.Add(Me.lblUnitSmoke)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.nmDustStart)
        Me.GroupBox2.Controls.Add(Me.nmDustEnd)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.nmSmokeStart)
        Me.GroupBox2.Controls.Add(Me.nmSmokeEnd)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.lblUnitExplosive)
        Me.GroupBox2.Controls.Add(Me.nmExplosive)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TextBoxH2)
        Me.GroupBox2.Controls.Add(Me.TextBoxH1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 504)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(464, 158)
        Me.GroupBox2.TabIndex = 156
        Me.GroupBox2.TabStop = False
        '
        'lblUnitDust
        '
        Me.lblUnitDust.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitDust.Location = New System.Drawing.Point(385, 82)
        Me.lblUnitDust.Name = "lblUnitDust"
        Me.lblUnitDust.Size = New System.Drawing.Size(72, 21)
        Me.lblUnitDust.TabIndex = 162
        Me.lblUnitDust.Text = "kg/sec"
        Me.lblUnitDust.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnitSmoke
        '
        Me.lblUnitSmoke.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitSmoke.Location = New System.Drawing.Point(385, 51)
        Me.lblUnitSmoke.Name = "lblUnitSmoke"
        Me.lblUnitSmoke.Size = New System.Drawing.Size(72, 21)
        Me.lblUnitSmoke.TabIndex = 161
        Me.lblUnitSmoke.Text = "kg/sec"
        Me.lblUnitSmoke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(275, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 21)
        Me.Label15.TabIndex = 160
        Me.Label15.Text = "@ Start"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmDustStart
        '
        Me.nmDustStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmDustStart.Location = New System.Drawing.Point(271, 81)
        Me.nmDustStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmDustStart.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmDustStart.Name = "nmDustStart"
        Me.nmDustStart.Size = New System.Drawing.Size(110, 22)
        Me.nmDustStart.TabIndex = 159
        Me.nmDustStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmDustEnd
        '
        Me.nmDustEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmDustEnd.Location = New System.Drawing.Point(271, 50)
        Me.nmDustEnd.Margin = New System.Windows.Forms.Padding(1)
        Me.nmDustEnd.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmDustEnd.Name = "nmDustEnd"
        Me.nmDustEnd.Size = New System.Drawing.Size(110, 22)
        Me.nmDustEnd.TabIndex = 158
        Me.nmDustEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(44, 24)
        Me.Button1.TabIndex = 157
        Me.Button1.Text = "Dust"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(199, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 20)
        Me.Label16.TabIndex = 156
        Me.Label16.Text = "Heat"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(91, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 20)
        Me.Label17.TabIndex = 155
        Me.Label17.Text = "Temp."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmSmokeStart
        '
        Me.nmSmokeStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmSmokeStart.Location = New System.Drawing.Point(153, 50)
        Me.nmSmokeStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmSmokeStart.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmSmokeStart.Name = "nmSmokeStart"
        Me.nmSmokeStart.Size = New System.Drawing.Size(110, 22)
        Me.nmSmokeStart.TabIndex = 154
        Me.nmSmokeStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmSmokeEnd
        '
        Me.nmSmokeEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmSmokeEnd.Location = New System.Drawing.Point(153, 19)
        Me.nmSmokeEnd.Margin = New System.Windows.Forms.Padding(1)
        Me.nmSmokeEnd.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmSmokeEnd.Name = "nmSmokeEnd"
        Me.nmSmokeEnd.Size = New System.Drawing.Size(110, 22)
        Me.nmSmokeEnd.TabIndex = 153
        Me.nmSmokeEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(16, 48)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(44, 24)
        Me.Button2.TabIndex = 152
        Me.Button2.Text = "Smoke"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(79, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 41)
        Me.Label18.TabIndex = 151
        Me.Label18.Text = "mg/sec Generation"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(15, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 24)
        Me.Button3.TabIndex = 150
        Me.Button3.Text = "Expl"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lblUnitExplosive
        '
        Me.lblUnitExplosive.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitExplosive.Location = New System.Drawing.Point(5, 135)
        Me.lblUnitExplosive.Name = "lblUnitExplosive"
        Me.lblUnitExplosive.Size = New System.Drawing.Size(114, 20)
        Me.lblUnitExplosive.TabIndex = 147
        Me.lblUnitExplosive.Text = "kg/kg of air"
        Me.lblUnitExplosive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmExplosive
        '
        Me.nmExplosive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmExplosive.Location = New System.Drawing.Point(78, 134)
        Me.nmExplosive.Margin = New System.Windows.Forms.Padding(1)
        Me.nmExplosive.Name = "nmExplosive"
        Me.nmExplosive.Size = New System.Drawing.Size(40, 22)
        Me.nmExplosive.TabIndex = 148
        Me.nmExplosive.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(162, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 20)
        Me.Label13.TabIndex = 144
        Me.Label13.Text = "@ End"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxH2
        '
        Me.TextBoxH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxH2.Location = New System.Drawing.Point(211, 49)
        Me.TextBoxH2.Name = "TextBoxH2"
        Me.TextBoxH2.Size = New System.Drawing.Size(57, 22)
        Me.TextBoxH2.TabIndex = 89
        Me.TextBoxH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxH1
        '
        Me.TextBoxH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxH1.Location = New System.Drawing.Point(211, 134)
        Me.TextBoxH1.Name = "TextBoxH1"
        Me.TextBoxH1.Size = New System.Drawing.Size(57, 22)
        Me.TextBoxH1.TabIndex = 89
        Me.TextBoxH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(15, 110)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(207, 18)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Enthalpy into the ventilation network"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRemoveFan
        '
        Me.btnRemoveFan.Location = New System.Drawing.Point(67, 11)
        Me.btnRemoveFan.Name = "btnRemoveFan"
        Me.btnRemoveFan.Size = New System.Drawing.Size(44, 24)
        Me.btnRemoveFan.TabIndex = 146
        Me.btnRemoveFan.Text = "Fan"
        Me.btnRemoveFan.UseVisualStyleBackColor = True
        '
        'picFanOnOff
        '
        Me.picFanOnOff.BackgroundImage = Global.VentsimUI.My.Resources.ResHFC.FanOn
        Me.picFanOnOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picFanOnOff.Location = New System.Drawing.Point(402, 10)
        Me.picFanOnOff.Name = "picFanOnOff"
        Me.picFanOnOff.Size = New System.Drawing.Size(64, 25)
        Me.picFanOnOff.TabIndex = 145
        Me.picFanOnOff.TabStop = False
        '
        'grpFans
        '
        Me.grpFans.Controls.Add(Me.nmFanSpeed)
        Me.grpFans.Controls.Add(Me.chkFanRev)
        Me.grpFans.Location = New System.Drawing.Point(2, 240)
        Me.grpFans.Name = "grpFans"
        Me.grpFans.Size = New System.Drawing.Size(469, 43)
        Me.grpFans.TabIndex = 157
        Me.grpFans.TabStop = False
        '
        'nmFanSpeed
        '
        Me.nmFanSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmFanSpeed.Location = New System.Drawing.Point(314, 10)
        Me.nmFanSpeed.Margin = New System.Windows.Forms.Padding(1)
        Me.nmFanSpeed.Name = "nmFanSpeed"
        Me.nmFanSpeed.Size = New System.Drawing.Size(83, 22)
        Me.nmFanSpeed.TabIndex = 142
        Me.nmFanSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkFanRev
        '
        Me.chkFanRev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFanRev.Location = New System.Drawing.Point(96, 13)
        Me.chkFanRev.Name = "chkFanRev"
        Me.chkFanRev.Size = New System.Drawing.Size(89, 17)
        Me.chkFanRev.TabIndex = 141
        Me.chkFanRev.Text = "Reversed"
        Me.chkFanRev.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(239, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "Fan Speed"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRemoveFixedFlow
        '
        Me.btnRemoveFixedFlow.Location = New System.Drawing.Point(86, 9)
        Me.btnRemoveFixedFlow.Name = "btnRemoveFixedFlow"
        Me.btnRemoveFixedFlow.Size = New System.Drawing.Size(56, 24)
        Me.btnRemoveFixedFlow.TabIndex = 146
        Me.btnRemoveFixedFlow.Text = "Fixed"
        Me.btnRemoveFixedFlow.UseVisualStyleBackColor = True
        '
        'pictFixedOnOff
        '
        Me.pictFixedOnOff.BackgroundImage = Global.VentsimUI.My.Resources.ResHFC.FanOn
        Me.pictFixedOnOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictFixedOnOff.Location = New System.Drawing.Point(405, 11)
        Me.pictFixedOnOff.Name = "pictFixedOnOff"
        Me.pictFixedOnOff.Size = New System.Drawing.Size(60, 23)
        Me.pictFixedOnOff.TabIndex = 145
        Me.pictFixedOnOff.TabStop = False
        '
        'grpFixed
        '
        Me.grpFixed.Controls.Add(Me.cmbMassVolumeFlow)
        Me.grpFixed.Controls.Add(Me.lblUnitPressure)
        Me.grpFixed.Controls.Add(Me.Label7)
        Me.grpFixed.Controls.Add(Me.nmFixedPresStart)
        Me.grpFixed.Controls.Add(Me.nmFixedPresEnd)
        Me.grpFixed.Controls.Add(Me.lblFixedPressure)
        Me.grpFixed.Controls.Add(Me.Label6)
        Me.grpFixed.Controls.Add(Me.nmFixFlowStart)
        Me.grpFixed.Controls.Add(Me.nmFixFlowEnd)
        Me.grpFixed.Controls.Add(Me.lblFixedFlow)
        Me.grpFixed.Location = New System.Drawing.Point(2, 291)
        Me.grpFixed.Name = "grpFixed"
        Me.grpFixed.Size = New System.Drawing.Size(468, 88)
        Me.grpFixed.TabIndex = 158
        Me.grpFixed.TabStop = False
        '
        'cmbMassVolumeFlow
        '
        Me.cmbMassVolumeFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMassVolumeFlow.Location = New System.Drawing.Point(8, 15)
        Me.cmbMassVolumeFlow.Name = "cmbMassVolumeFlow"
        Me.cmbMassVolumeFlow.Size = New System.Drawing.Size(437, 22)
        Me.cmbMassVolumeFlow.TabIndex = 112
        Me.cmbMassVolumeFlow.Text = "None"
        '
        'lblUnitPressure
        '
        Me.lblUnitPressure.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitPressure.Location = New System.Drawing.Point(387, 62)
        Me.lblUnitPressure.Name = "lblUnitPressure"
        Me.lblUnitPressure.Size = New System.Drawing.Size(72, 20)
        Me.lblUnitPressure.TabIndex = 102
        Me.lblUnitPressure.Text = "kPa"
        Me.lblUnitPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(226, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 21)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "@ Start"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmFixedPresStart
        '
        Me.nmFixedPresStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmFixedPresStart.Location = New System.Drawing.Point(220, 61)
        Me.nmFixedPresStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmFixedPresStart.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nmFixedPresStart.Name = "nmFixedPresStart"
        Me.nmFixedPresStart.Size = New System.Drawing.Size(160, 22)
        Me.nmFixedPresStart.TabIndex = 100
        Me.nmFixedPresStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmFixedPresEnd
        '
        Me.nmFixedPresEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmFixedPresEnd.Location = New System.Drawing.Point(59, 61)
        Me.nmFixedPresEnd.Margin = New System.Windows.Forms.Padding(1)
        Me.nmFixedPresEnd.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nmFixedPresEnd.Name = "nmFixedPresEnd"
        Me.nmFixedPresEnd.Size = New System.Drawing.Size(160, 22)
        Me.nmFixedPresEnd.TabIndex = 99
        Me.nmFixedPresEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFixedPressure
        '
        Me.lblFixedPressure.BackColor = System.Drawing.Color.Transparent
        Me.lblFixedPressure.Location = New System.Drawing.Point(6, 62)
        Me.lblFixedPressure.Name = "lblFixedPressure"
        Me.lblFixedPressure.Size = New System.Drawing.Size(71, 21)
        Me.lblFixedPressure.TabIndex = 101
        Me.lblFixedPressure.Text = "Pressure"
        Me.lblFixedPressure.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(70, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 21)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "@ End"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmFixFlowStart
        '
        Me.nmFixFlowStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmFixFlowStart.Location = New System.Drawing.Point(220, 34)
        Me.nmFixFlowStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmFixFlowStart.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.nmFixFlowStart.Name = "nmFixFlowStart"
        Me.nmFixFlowStart.Size = New System.Drawing.Size(160, 22)
        Me.nmFixFlowStart.TabIndex = 96
        Me.nmFixFlowStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmFixFlowEnd
        '
        Me.nmFixFlowEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmFixFlowEnd.Location = New System.Drawing.Point(59, 33)
        Me.nmFixFlowEnd.Margin = New System.Windows.Forms.Padding(1)
        Me.nmFixFlowEnd.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmFixFlowEnd.Name = "nmFixFlowEnd"
        Me.nmFixFlowEnd.Size = New System.Drawing.Size(160, 22)
        Me.nmFixFlowEnd.TabIndex = 95
        Me.nmFixFlowEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFixedFlow
        '
        Me.lblFixedFlow.BackColor = System.Drawing.Color.Transparent
        Me.lblFixedFlow.Location = New System.Drawing.Point(408, 35)
        Me.lblFixedFlow.Name = "lblFixedFlow"
        Me.lblFixedFlow.Size = New System.Drawing.Size(51, 21)
        Me.lblFixedFlow.TabIndex = 97
        Me.lblFixedFlow.Text = "kg/s"
        Me.lblFixedFlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxS1
        '
        Me.TextBoxS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxS1.Location = New System.Drawing.Point(195, 51)
        Me.TextBoxS1.Name = "TextBoxS1"
        Me.TextBoxS1.Size = New System.Drawing.Size(57, 22)
        Me.TextBoxS1.TabIndex = 89
        Me.TextBoxS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxM1
        '
        Me.TextBoxM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxM1.Location = New System.Drawing.Point(62, 51)
        Me.TextBoxM1.Name = "TextBoxM1"
        Me.TextBoxM1.Size = New System.Drawing.Size(57, 22)
        Me.TextBoxM1.TabIndex = 91
        Me.TextBoxM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxS2
        '
        Me.TextBoxS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxS2.Location = New System.Drawing.Point(289, 51)
        Me.TextBoxS2.Name = "TextBoxS2"
        Me.TextBoxS2.Size = New System.Drawing.Size(57, 22)
        Me.TextBoxS2.TabIndex = 92
        Me.TextBoxS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxM2
        '
        Me.TextBoxM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxM2.Location = New System.Drawing.Point(155, 51)
        Me.TextBoxM2.Name = "TextBoxM2"
        Me.TextBoxM2.Size = New System.Drawing.Size(57, 22)
        Me.TextBoxM2.TabIndex = 90
        Me.TextBoxM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbFixThresholdMethod
        '
        Me.cmbFixThresholdMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFixThresholdMethod.Location = New System.Drawing.Point(269, 8)
        Me.cmbFixThresholdMethod.Name = "cmbFixThresholdMethod"
        Me.cmbFixThresholdMethod.Size = New System.Drawing.Size(183, 24)
        Me.cmbFixThresholdMethod.TabIndex = 7
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(20, 4)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(224, 22)
        Me.Label67.TabIndex = 163
        Me.Label67.Text = "EVENT START SETTINGS"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(20, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(97, 21)
        Me.Label20.TabIndex = 167
        Me.Label20.Text = "CO2 / CH4"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkGasInjection
        '
        Me.chkGasInjection.Location = New System.Drawing.Point(16, 18)
        Me.chkGasInjection.Name = "chkGasInjection"
        Me.chkGasInjection.Size = New System.Drawing.Size(203, 22)
        Me.chkGasInjection.TabIndex = 168
        Me.chkGasInjection.Text = "Gas Injection"
        Me.chkGasInjection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkGasInjection.UseVisualStyleBackColor = True
        '
        'nmGasInjectStart
        '
        Me.nmGasInjectStart.Location = New System.Drawing.Point(133, 18)
        Me.nmGasInjectStart.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmGasInjectStart.Name = "nmGasInjectStart"
        Me.nmGasInjectStart.Size = New System.Drawing.Size(88, 22)
        Me.nmGasInjectStart.TabIndex = 169
        Me.nmGasInjectStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gasInjectionLabel
        '
        Me.gasInjectionLabel.BackColor = System.Drawing.Color.Transparent
        Me.gasInjectionLabel.Location = New System.Drawing.Point(275, 20)
        Me.gasInjectionLabel.Name = "gasInjectionLabel"
        Me.gasInjectionLabel.Size = New System.Drawing.Size(97, 21)
        Me.gasInjectionLabel.TabIndex = 170
        Me.gasInjectionLabel.Text = "to"
        Me.gasInjectionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmGasInjectEnd
        '
        Me.nmGasInjectEnd.Location = New System.Drawing.Point(315, 17)
        Me.nmGasInjectEnd.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmGasInjectEnd.Name = "nmGasInjectEnd"
        Me.nmGasInjectEnd.Size = New System.Drawing.Size(88, 22)
        Me.nmGasInjectEnd.TabIndex = 171
        Me.nmGasInjectEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRegulatorTargetFlow
        '
        Me.btnRegulatorTargetFlow.Location = New System.Drawing.Point(405, 17)
        Me.btnRegulatorTargetFlow.Name = "btnRegulatorTargetFlow"
        Me.btnRegulatorTargetFlow.Size = New System.Drawing.Size(44, 24)
        Me.btnRegulatorTargetFlow.TabIndex = 171
        Me.btnRegulatorTargetFlow.Text = "Flow"
        Me.btnRegulatorTargetFlow.UseVisualStyleBackColor = True
        '
        'lblUnitRegulatorTargetFlow
        '
        Me.lblUnitRegulatorTargetFlow.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitRegulatorTargetFlow.Location = New System.Drawing.Point(270, 47)
        Me.lblUnitRegulatorTargetFlow.Name = "lblUnitRegulatorTargetFlow"
        Me.lblUnitRegulatorTargetFlow.Size = New System.Drawing.Size(62, 21)
        Me.lblUnitRegulatorTargetFlow.TabIndex = 102
        Me.lblUnitRegulatorTargetFlow.Text = "m3/s"
        Me.lblUnitRegulatorTargetFlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmRegulatorTargetFlow
        '
        Me.nmRegulatorTargetFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmRegulatorTargetFlow.Location = New System.Drawing.Point(239, 45)
        Me.nmRegulatorTargetFlow.Margin = New System.Windows.Forms.Padding(1)
        Me.nmRegulatorTargetFlow.Name = "nmRegulatorTargetFlow"
        Me.nmRegulatorTargetFlow.Size = New System.Drawing.Size(26, 22)
        Me.nmRegulatorTargetFlow.TabIndex = 99
        Me.nmRegulatorTargetFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(38, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 21)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "Orifice Area"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnitRegulatorOpening
        '
        Me.lblUnitRegulatorOpening.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitRegulatorOpening.Location = New System.Drawing.Point(254, 20)
        Me.lblUnitRegulatorOpening.Name = "lblUnitRegulatorOpening"
        Me.lblUnitRegulatorOpening.Size = New System.Drawing.Size(72, 19)
        Me.lblUnitRegulatorOpening.TabIndex = 99
        Me.lblUnitRegulatorOpening.Text = "%"
        Me.lblUnitRegulatorOpening.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnitOrificeArea
        '
        Me.lblUnitOrificeArea.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitOrificeArea.Location = New System.Drawing.Point(304, 43)
        Me.lblUnitOrificeArea.Name = "lblUnitOrificeArea"
        Me.lblUnitOrificeArea.Size = New System.Drawing.Size(72, 21)
        Me.lblUnitOrificeArea.TabIndex = 102
        Me.lblUnitOrificeArea.Text = "m2"
        Me.lblUnitOrificeArea.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmRegulatorOpening
        '
        Me.nmRegulatorOpening.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmRegulatorOpening.Location = New System.Drawing.Point(135, 18)
        Me.nmRegulatorOpening.Margin = New System.Windows.Forms.Padding(1)
        Me.nmRegulatorOpening.Name = "nmRegulatorOpening"
        Me.nmRegulatorOpening.Size = New System.Drawing.Size(118, 22)
        Me.nmRegulatorOpening.TabIndex = 98
        Me.nmRegulatorOpening.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRemoveRegulatorOpening
        '
        Me.btnRemoveRegulatorOpening.Location = New System.Drawing.Point(6, 16)
        Me.btnRemoveRegulatorOpening.Name = "btnRemoveRegulatorOpening"
        Me.btnRemoveRegulatorOpening.Size = New System.Drawing.Size(126, 24)
        Me.btnRemoveRegulatorOpening.TabIndex = 98
        Me.btnRemoveRegulatorOpening.Text = "Regulator Opening"
        Me.btnRemoveRegulatorOpening.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(33, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(102, 21)
        Me.Label25.TabIndex = 101
        Me.Label25.Text = "Opening"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmOrificeArea
        '
        Me.nmOrificeArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmOrificeArea.Location = New System.Drawing.Point(135, 43)
        Me.nmOrificeArea.Margin = New System.Windows.Forms.Padding(1)
        Me.nmOrificeArea.Name = "nmOrificeArea"
        Me.nmOrificeArea.Size = New System.Drawing.Size(163, 22)
        Me.nmOrificeArea.TabIndex = 101
        Me.nmOrificeArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRemoveOrificeArea
        '
        Me.btnRemoveOrificeArea.Location = New System.Drawing.Point(6, 16)
        Me.btnRemoveOrificeArea.Name = "btnRemoveOrificeArea"
        Me.btnRemoveOrificeArea.Size = New System.Drawing.Size(126, 24)
        Me.btnRemoveOrificeArea.TabIndex = 101
        Me.btnRemoveOrificeArea.Text = "Orifice Area"
        Me.btnRemoveOrificeArea.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(6, 43)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(124, 23)
        Me.Label27.TabIndex = 104
        Me.Label27.Text = "Total Diesel Consumed"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmBatteryPart3
        '
        Me.nmBatteryPart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBatteryPart3.Location = New System.Drawing.Point(201, 42)
        Me.nmBatteryPart3.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBatteryPart3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmBatteryPart3.Name = "nmBatteryPart3"
        Me.nmBatteryPart3.Size = New System.Drawing.Size(88, 22)
        Me.nmBatteryPart3.TabIndex = 166
        Me.nmBatteryPart3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmBatteryPart2
        '
        Me.nmBatteryPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBatteryPart2.Location = New System.Drawing.Point(201, 14)
        Me.nmBatteryPart2.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBatteryPart2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmBatteryPart2.Name = "nmBatteryPart2"
        Me.nmBatteryPart2.Size = New System.Drawing.Size(88, 22)
        Me.nmBatteryPart2.TabIndex = 165
        Me.nmBatteryPart2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmBatteryPart1
        '
        Me.nmBatteryPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBatteryPart1.Location = New System.Drawing.Point(201, 42)
        Me.nmBatteryPart1.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBatteryPart1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmBatteryPart1.Name = "nmBatteryPart1"
        Me.nmBatteryPart1.Size = New System.Drawing.Size(88, 22)
        Me.nmBatteryPart1.TabIndex = 162
        Me.nmBatteryPart1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(6, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 21)
        Me.Label19.TabIndex = 161
        Me.Label19.Text = "Installed Battery"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnitKWHPERHOUR
        '
        Me.lblUnitKWHPERHOUR.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitKWHPERHOUR.Location = New System.Drawing.Point(392, 43)
        Me.lblUnitKWHPERHOUR.Name = "lblUnitKWHPERHOUR"
        Me.lblUnitKWHPERHOUR.Size = New System.Drawing.Size(70, 18)
        Me.lblUnitKWHPERHOUR.TabIndex = 103
        Me.lblUnitKWHPERHOUR.Text = "kWh"
        Me.lblUnitKWHPERHOUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nmBatteryEnd
        '
        Me.nmBatteryEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBatteryEnd.Location = New System.Drawing.Point(303, 42)
        Me.nmBatteryEnd.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBatteryEnd.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmBatteryEnd.Name = "nmBatteryEnd"
        Me.nmBatteryEnd.Size = New System.Drawing.Size(88, 22)
        Me.nmBatteryEnd.TabIndex = 164
        Me.nmBatteryEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmBatteryStart
        '
        Me.nmBatteryStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmBatteryStart.Location = New System.Drawing.Point(303, 14)
        Me.nmBatteryStart.Margin = New System.Windows.Forms.Padding(1)
        Me.nmBatteryStart.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nmBatteryStart.Name = "nmBatteryStart"
        Me.nmBatteryStart.Size = New System.Drawing.Size(88, 22)
        Me.nmBatteryStart.TabIndex = 163
        Me.nmBatteryStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmHeatEvent
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(475, 766)
        Me.ControlBox = False
        Me.Controls.Add(Me.nmBatteryEnd)
        Me.Controls.Add(Me.nmBatteryStart)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.nmBatteryPart2)
        Me.Controls.Add(Me.nmBatteryPart1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.picFanOnOff)
        Me.Controls.Add(Me.pictFixedOnOff)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHeatEvent"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enter Heat Source Data"
        CType(Me.nmStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmEndTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFire.ResumeLayout(False)
        CType(Me.nmBurnStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBurnEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmDBStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmWBStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpGas.ResumeLayout(False)
        CType(Me.nmGasStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmGasEnd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHeat.ResumeLayout(False)
        Me.grpResistance.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.nmDBFinish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmWBFinish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBurnPart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBurnPart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBurnPart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.nmPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.nmDustStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmDustEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmSmokeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmSmokeEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmExplosive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFanOnOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFans.ResumeLayout(False)
        CType(Me.nmFanSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictFixedOnOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFixed.ResumeLayout(False)
        CType(Me.nmFixedPresStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmFixedPresEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmFixFlowStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmFixFlowEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmGasInjectStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmGasInjectEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmRegulatorTargetFlow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmRegulatorOpening, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmOrificeArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBatteryPart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBatteryPart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBatteryPart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBatteryEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmBatteryStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nmStartTime As System.Windows.Forms.NumericUpDown
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nmEndTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblUnitKGHOUR As System.Windows.Forms.Label
    Friend WithEvents cmbHeatPreset As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblUnitC1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkFuelConstrained As System.Windows.Forms.CheckBox
    Public WithEvents lblEventName As System.Windows.Forms.Label
    Friend WithEvents txtEventName As System.Windows.Forms.TextBox
    Friend WithEvents cmbBurnList1 As System.Windows.Forms.ComboBox
    Friend WithEvents grpFire As System.Windows.Forms.GroupBox
    Friend WithEvents nmBurnStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmBurnEnd As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbResistance As System.Windows.Forms.ComboBox
    Friend WithEvents lblkWEnd As System.Windows.Forms.Label
    Friend WithEvents lblkWStart As System.Windows.Forms.Label
    Friend WithEvents btnRemoveHeat As System.Windows.Forms.Button
    Friend WithEvents btnRemoveResistance As System.Windows.Forms.Button
    Friend WithEvents lblUnitKW As System.Windows.Forms.Label
    Friend WithEvents chkTempStart As System.Windows.Forms.CheckBox
    Friend WithEvents nmDBStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmWBStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnGasDelete As System.Windows.Forms.Button
    Friend WithEvents cmbGas As System.Windows.Forms.ComboBox
    Friend WithEvents GrpGas As System.Windows.Forms.GroupBox
    Friend WithEvents nmGasStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmGasEnd As System.Windows.Forms.NumericUpDown
    Friend WithEvents gasLinearLabel As System.Windows.Forms.Label
    Friend WithEvents btnFuel As System.Windows.Forms.Button
    Friend WithEvents btnHeat As System.Windows.Forms.Button
    Friend WithEvents btnGas As System.Windows.Forms.Button
    Friend WithEvents btnResistance As System.Windows.Forms.Button
    Friend WithEvents grpHeat As System.Windows.Forms.GroupBox
    Friend WithEvents grpResistance As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkGasLinear As System.Windows.Forms.CheckBox
    Friend WithEvents lblUnitC2 As System.Windows.Forms.Label
    Friend WithEvents chkTempEnd As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnRemoveFuel As System.Windows.Forms.Button
    Friend WithEvents nmDBFinish As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmWBFinish As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nmBurnPart3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmBurnPart2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmBurnPart1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbBurnList3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBurnList2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnRemoveFuel3 As System.Windows.Forms.Button
    Friend WithEvents btnRemoveFuel2 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Public WithEvents lblPowerCurve As System.Windows.Forms.Label
    Friend WithEvents nmPower As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblUnitDust As System.Windows.Forms.Label
    Friend WithEvents lblUnitSmoke As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents nmDustStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmDustEnd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents nmSmokeStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmSmokeEnd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblUnitExplosive As System.Windows.Forms.Label
    Friend WithEvents nmExplosive As System.Windows.Forms.NumericUpDown
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxH2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxH1 As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnRemoveFan As System.Windows.Forms.Button
    Friend WithEvents picFanOnOff As System.Windows.Forms.PictureBox
    Friend WithEvents grpFans As System.Windows.Forms.GroupBox
    Friend WithEvents nmFanSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkFanRev As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRemoveFixedFlow As System.Windows.Forms.Button
    Friend WithEvents pictFixedOnOff As System.Windows.Forms.PictureBox
    Friend WithEvents grpFixed As System.Windows.Forms.GroupBox
    Friend WithEvents cmbMassVolumeFlow As System.Windows.Forms.ComboBox
    Friend WithEvents lblUnitPressure As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nmFixedPresStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmFixedPresEnd As System.Windows.Forms.NumericUpDown
    Public WithEvents lblFixedPressure As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nmFixFlowStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmFixFlowEnd As System.Windows.Forms.NumericUpDown
    Public WithEvents lblFixedFlow As System.Windows.Forms.Label
    Friend WithEvents TextBoxS1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxS2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbFixThresholdMethod As ComboBoxSeperator
    Public WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents chkGasInjection As System.Windows.Forms.CheckBox
    Friend WithEvents nmGasInjectStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents gasInjectionLabel As System.Windows.Forms.Label
    Friend WithEvents nmGasInjectEnd As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnRegulatorTargetFlow As System.Windows.Forms.Button
    Friend WithEvents lblUnitRegulatorTargetFlow As System.Windows.Forms.Label
    Friend WithEvents nmRegulatorTargetFlow As System.Windows.Forms.NumericUpDown
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblUnitRegulatorOpening As System.Windows.Forms.Label
    Friend WithEvents lblUnitOrificeArea As System.Windows.Forms.Label
    Friend WithEvents nmRegulatorOpening As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnRemoveRegulatorOpening As System.Windows.Forms.Button
    Public WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents nmOrificeArea As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnRemoveOrificeArea As System.Windows.Forms.Button
    Public WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents nmBatteryPart3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmBatteryPart2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmBatteryPart1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblUnitKWHPERHOUR As System.Windows.Forms.Label
    Friend WithEvents nmBatteryEnd As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmBatteryStart As System.Windows.Forms.NumericUpDown
End Class
