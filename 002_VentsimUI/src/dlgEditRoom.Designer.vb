<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dlgEditRoom
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.DesignTab = New System.Windows.Forms.TabPage()
        Me.OffsetGroup = New System.Windows.Forms.GroupBox()
        Me.HeightInput = New System.Windows.Forms.TextBox()
        Me.OffsetZInput = New System.Windows.Forms.TextBox()
        Me.OffsetYInput = New System.Windows.Forms.TextBox()
        Me.OffsetXInput = New System.Windows.Forms.TextBox()
        Me.lbuZ = New System.Windows.Forms.Label()
        Me.lbuY = New System.Windows.Forms.Label()
        Me.lbuX = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RoomBox = New System.Windows.Forms.PictureBox()
        Me.LayersGroup = New System.Windows.Forms.GroupBox()
        Me.AirTypeCombo = New System.Windows.Forms.ComboBox()
        Me.st24 = New System.Windows.Forms.PictureBox()
        Me.st23 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.st22 = New System.Windows.Forms.PictureBox()
        Me.st21 = New System.Windows.Forms.PictureBox()
        Me.st20 = New System.Windows.Forms.PictureBox()
        Me.st19 = New System.Windows.Forms.PictureBox()
        Me.st18 = New System.Windows.Forms.PictureBox()
        Me.st17 = New System.Windows.Forms.PictureBox()
        Me.st16 = New System.Windows.Forms.PictureBox()
        Me.st15 = New System.Windows.Forms.PictureBox()
        Me.st14 = New System.Windows.Forms.PictureBox()
        Me.st13 = New System.Windows.Forms.PictureBox()
        Me.st12 = New System.Windows.Forms.PictureBox()
        Me.st11 = New System.Windows.Forms.PictureBox()
        Me.st10 = New System.Windows.Forms.PictureBox()
        Me.st9 = New System.Windows.Forms.PictureBox()
        Me.st8 = New System.Windows.Forms.PictureBox()
        Me.st7 = New System.Windows.Forms.PictureBox()
        Me.st6 = New System.Windows.Forms.PictureBox()
        Me.st5 = New System.Windows.Forms.PictureBox()
        Me.st4 = New System.Windows.Forms.PictureBox()
        Me.st3 = New System.Windows.Forms.PictureBox()
        Me.st2 = New System.Windows.Forms.PictureBox()
        Me.st1 = New System.Windows.Forms.PictureBox()
        Me.SecondaryLayerCombo = New System.Windows.Forms.ComboBox()
        Me.PrimaryLayerCombo = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CancButton = New System.Windows.Forms.Button()
        Me.AccButton = New System.Windows.Forms.Button()
        Me.SolidGroup = New System.Windows.Forms.GroupBox()
        Me.lbuVolume = New System.Windows.Forms.Label()
        Me.lbuHeight = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PointsGrid = New System.Windows.Forms.DataGridView()
        Me.X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolumeText = New System.Windows.Forms.TextBox()
        Me.PeopleHeatSourceGroup = New System.Windows.Forms.GroupBox()
        Me.nmNumberOfPeople = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.HeatSourceGroup = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.SensibleHeatSource = New System.Windows.Forms.TextBox()
        Me.lbuSensibleHeat = New System.Windows.Forms.Label()
        Me.MoistureSource = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbuMoisture = New System.Windows.Forms.Label()
        Me.LatentHeatSource = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbuLatentHeat = New System.Windows.Forms.Label()
        Me.cmbRoomActivity = New ComboBoxSeperator()
        Me.MetabolicRateSensible = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbuMetaRateS = New System.Windows.Forms.Label()
        Me.chkHeatPicture = New System.Windows.Forms.PictureBox()
        Me.chkHeatActive = New System.Windows.Forms.CheckBox()
        Me.ContaminantTab = New System.Windows.Forms.TabPage()
        Me.chkContaminantPicture = New System.Windows.Forms.PictureBox()
        Me.ContaminantSourceGroup = New System.Windows.Forms.GroupBox()
        Me.txtDustDensity = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbuDustDensity = New System.Windows.Forms.Label()
        Me.txtContaminantSource = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkContaminantActive = New System.Windows.Forms.CheckBox()
        Me.cmdRoomActivity = New HyperLinkStyleLabel()
        Me.cmdAirType = New HyperLinkStyleLabel()
        Me.cmdPrimaryLayer = New HyperLinkStyleLabel()
        Me.cmdSecondaryLayer = New HyperLinkStyleLabel()
        Me.GroupHotCold = New System.Windows.Forms.GroupBox()
        Me.CmdHeat2 = New HyperLinkStyleLabel()
        Me.cmbHeatPreset = New ComboBoxSeperator()
        Me.MetabolicRateLatent = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbuMetaRateL = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.DataGridGas = New System.Windows.Forms.DataGridView()
        Me.clnGasName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clnGasValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clnGasUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clnGasFixed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cmdGas2 = New HyperLinkStyleLabel()
        Me.CalcGasMake = New System.Windows.Forms.Button()
        Me.chkGasActive = New System.Windows.Forms.CheckBox()
        Me.cmbGas = New ComboBoxSeperator()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lbuSeconds4 = New System.Windows.Forms.Label()
        Me.lbuSeconds5 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblReleaseDelay = New System.Windows.Forms.Label()
        Me.RBSteady = New System.Windows.Forms.RadioButton()
        Me.RBSmokeLogDecay = New System.Windows.Forms.RadioButton()
        Me.txtReleaseDelay = New System.Windows.Forms.TextBox()
        Me.RBSmokeLinearDecay = New System.Windows.Forms.RadioButton()
        Me.RBSmokeTime = New System.Windows.Forms.RadioButton()
        Me.txtReleaseTime = New System.Windows.Forms.TextBox()
        Me.FireTab = New System.Windows.Forms.TabPage()
        Me.chkDynamicMonitor = New System.Windows.Forms.CheckBox()
        Me.GrpFire = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.EventList = New System.Windows.Forms.ListBox()
        Me.btnAddEvent = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteVentfire = New System.Windows.Forms.Button()
        Me.cmbFireEvent = New ComboBoxSeperator()
        Me.btnEditPresetVentfire = New System.Windows.Forms.Button()
        Me.btnGraphItem = New System.Windows.Forms.Button()
        Me.pictVentFireOnOff = New System.Windows.Forms.PictureBox()
        Me.chkFireEvent = New System.Windows.Forms.CheckBox()
        Me.GroupDataBox = New System.Windows.Forms.GroupBox()
        Me.cmbExtendedData = New ComboBoxSeperator()
        Me.btnEditFavorites = New System.Windows.Forms.Button()
        Me.btnDeleteExtended = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FixHeatGroup = New System.Windows.Forms.GroupBox()
        Me.txtFixedRH = New System.Windows.Forms.TextBox()
        Me.txtFixedDB = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbuFixRH = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbuFixT = New System.Windows.Forms.Label()
        Me.btnRemoveHeat = New System.Windows.Forms.Button()
        Me.btnClearHeatFixes = New System.Windows.Forms.Button()
        Me.btnRemovePeople = New System.Windows.Forms.Button()
        Me.btnClearContaminants = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupSmoke = New System.Windows.Forms.GroupBox()
        Me.chkReportFresh = New System.Windows.Forms.CheckBox()
        Me.chkReportSmoke = New System.Windows.Forms.CheckBox()
        Me.txtIndexMain = New System.Windows.Forms.TextBox()
        Me.InfoTab = New System.Windows.Forms.TabPage()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.GroupPanelHeatCalc2 = New System.Windows.Forms.GroupBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lbuInfoP = New System.Windows.Forms.Label()
        Me.txtInfoP = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtTotalPower = New System.Windows.Forms.TextBox()
        Me.txtMOUT = New System.Windows.Forms.TextBox()
        Me.txtMIN = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lbuSL = New System.Windows.Forms.Label()
        Me.lbuSS = New System.Windows.Forms.Label()
        Me.HDBIn = New System.Windows.Forms.TextBox()
        Me.HWBIn = New System.Windows.Forms.TextBox()
        Me.lbuTemp2 = New System.Windows.Forms.Label()
        Me.lbuTemp3 = New System.Windows.Forms.Label()
        Me.lbuELEV1 = New System.Windows.Forms.Label()
        Me.HZ1 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lbuTemp1 = New System.Windows.Forms.Label()
        Me.lbuTemp4 = New System.Windows.Forms.Label()
        Me.HRHIn = New System.Windows.Forms.TextBox()
        Me.HSLOut = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.HSSOut = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.HRHOut = New System.Windows.Forms.TextBox()
        Me.HWBOut = New System.Windows.Forms.TextBox()
        Me.HDBOut = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lbuInfoQ = New System.Windows.Forms.Label()
        Me.txtInfoQ = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbuAirChange = New System.Windows.Forms.Label()
        Me.txtInfoAirChange = New System.Windows.Forms.TextBox()
        Me.GroupName = New System.Windows.Forms.GroupBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.LblName = New System.Windows.Forms.Label()
        Me.InfoTab2 = New System.Windows.Forms.TabPage()
        Me.roomInfoEditControl = New VentsimUI.RoomInfoEditControl()
        Me.HeatTab2 = New System.Windows.Forms.TabPage()
        Me.roomHeatEditControl = New VentsimUI.RoomHeatEditControl()
        Me.TabControl.SuspendLayout()
        Me.DesignTab.SuspendLayout()
        Me.OffsetGroup.SuspendLayout()
        CType(Me.RoomBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayersGroup.SuspendLayout()
        CType(Me.st24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SolidGroup.SuspendLayout()
        CType(Me.PointsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PeopleHeatSourceGroup.SuspendLayout()
        CType(Me.nmNumberOfPeople, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeatSourceGroup.SuspendLayout()
        CType(Me.chkHeatPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContaminantTab.SuspendLayout()
        CType(Me.chkContaminantPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContaminantSourceGroup.SuspendLayout()
        Me.GroupHotCold.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DataGridGas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.FireTab.SuspendLayout()
        Me.GrpFire.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.pictVentFireOnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupDataBox.SuspendLayout()
        Me.FixHeatGroup.SuspendLayout()
        Me.GroupSmoke.SuspendLayout()
        Me.InfoTab.SuspendLayout()
        Me.GroupPanelHeatCalc2.SuspendLayout()
        Me.GroupName.SuspendLayout()
        Me.InfoTab2.SuspendLayout()
        Me.HeatTab2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.InfoTab2)
        Me.TabControl.Controls.Add(Me.DesignTab)
        Me.TabControl.Controls.Add(Me.HeatTab2)
        Me.TabControl.Controls.Add(Me.ContaminantTab)
        Me.TabControl.Controls.Add(Me.FireTab)
        Me.TabControl.Controls.Add(Me.InfoTab)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(1127, 941)
        Me.TabControl.TabIndex = 1
        '
        'DesignTab
        '
        Me.DesignTab.Controls.Add(Me.OffsetGroup)
        Me.DesignTab.Controls.Add(Me.RoomBox)
        Me.DesignTab.Controls.Add(Me.LayersGroup)
        Me.DesignTab.Controls.Add(Me.SecondaryLayerCombo)
        Me.DesignTab.Controls.Add(Me.PrimaryLayerCombo)
        Me.DesignTab.Controls.Add(Me.Panel1)
        Me.DesignTab.Controls.Add(Me.Panel2)
        Me.DesignTab.Controls.Add(Me.SolidGroup)
        Me.DesignTab.Location = New System.Drawing.Point(4, 29)
        Me.DesignTab.Name = "DesignTab"
        Me.DesignTab.Size = New System.Drawing.Size(1119, 908)
        Me.DesignTab.TabIndex = 0
        Me.DesignTab.Text = "Design"
        Me.DesignTab.UseVisualStyleBackColor = True
        '
        'OffsetGroup
        '
        Me.OffsetGroup.Controls.Add(Me.HeightInput)
        Me.OffsetGroup.Controls.Add(Me.OffsetZInput)
        Me.OffsetGroup.Controls.Add(Me.OffsetYInput)
        Me.OffsetGroup.Controls.Add(Me.OffsetXInput)
        Me.OffsetGroup.Controls.Add(Me.lbuZ)
        Me.OffsetGroup.Controls.Add(Me.lbuY)
        Me.OffsetGroup.Controls.Add(Me.lbuX)
        Me.OffsetGroup.Controls.Add(Me.Label3)
        Me.OffsetGroup.Controls.Add(Me.Label2)
        Me.OffsetGroup.Controls.Add(Me.Label1)
        Me.OffsetGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OffsetGroup.Location = New System.Drawing.Point(592, -1)
        Me.OffsetGroup.Name = "OffsetGroup"
        Me.OffsetGroup.Size = New System.Drawing.Size(162, 142)
        Me.OffsetGroup.TabIndex = 1
        Me.OffsetGroup.TabStop = False
        Me.OffsetGroup.Text = "Offset and Height"
        '
        'HeightInput
        '
        Me.HeightInput.Location = New System.Drawing.Point(125, 108)
        Me.HeightInput.Name = "HeightInput"
        Me.HeightInput.Size = New System.Drawing.Size(33, 20)
        Me.HeightInput.TabIndex = 8
        '
        'OffsetZInput
        '
        Me.OffsetZInput.Location = New System.Drawing.Point(125, 75)
        Me.OffsetZInput.Name = "OffsetZInput"
        Me.OffsetZInput.Size = New System.Drawing.Size(33, 20)
        Me.OffsetZInput.TabIndex = 7
        '
        'OffsetYInput
        '
        Me.OffsetYInput.Location = New System.Drawing.Point(125, 48)
        Me.OffsetYInput.Name = "OffsetYInput"
        Me.OffsetYInput.Size = New System.Drawing.Size(33, 20)
        Me.OffsetYInput.TabIndex = 6
        '
        'OffsetXInput
        '
        Me.OffsetXInput.Location = New System.Drawing.Point(125, 20)
        Me.OffsetXInput.Name = "OffsetXInput"
        Me.OffsetXInput.Size = New System.Drawing.Size(33, 20)
        Me.OffsetXInput.TabIndex = 5
        '
        'lbuZ
        '
        Me.lbuZ.Location = New System.Drawing.Point(76, 73)
        Me.lbuZ.Name = "lbuZ"
        Me.lbuZ.Size = New System.Drawing.Size(32, 21)
        Me.lbuZ.TabIndex = 0
        Me.lbuZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuY
        '
        Me.lbuY.Location = New System.Drawing.Point(76, 46)
        Me.lbuY.Name = "lbuY"
        Me.lbuY.Size = New System.Drawing.Size(32, 21)
        Me.lbuY.TabIndex = 0
        Me.lbuY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuX
        '
        Me.lbuX.Location = New System.Drawing.Point(76, 18)
        Me.lbuX.Name = "lbuX"
        Me.lbuX.Size = New System.Drawing.Size(32, 21)
        Me.lbuX.TabIndex = 0
        Me.lbuX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(28, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 21)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Z Offset"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(28, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Y Offset"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(28, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "X Offset"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RoomBox
        '
        Me.RoomBox.BackColor = System.Drawing.Color.Gainsboro
        Me.RoomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomBox.Location = New System.Drawing.Point(590, 149)
        Me.RoomBox.Name = "RoomBox"
        Me.RoomBox.Size = New System.Drawing.Size(358, 352)
        Me.RoomBox.TabIndex = 0
        Me.RoomBox.TabStop = False
        '
        'LayersGroup
        '
        Me.LayersGroup.Controls.Add(Me.AirTypeCombo)
        Me.LayersGroup.Controls.Add(Me.st24)
        Me.LayersGroup.Controls.Add(Me.st23)
        Me.LayersGroup.Controls.Add(Me.Label10)
        Me.LayersGroup.Controls.Add(Me.st22)
        Me.LayersGroup.Controls.Add(Me.st21)
        Me.LayersGroup.Controls.Add(Me.st20)
        Me.LayersGroup.Controls.Add(Me.st19)
        Me.LayersGroup.Controls.Add(Me.st18)
        Me.LayersGroup.Controls.Add(Me.st17)
        Me.LayersGroup.Controls.Add(Me.st16)
        Me.LayersGroup.Controls.Add(Me.st15)
        Me.LayersGroup.Controls.Add(Me.st14)
        Me.LayersGroup.Controls.Add(Me.st13)
        Me.LayersGroup.Controls.Add(Me.st12)
        Me.LayersGroup.Controls.Add(Me.st11)
        Me.LayersGroup.Controls.Add(Me.st10)
        Me.LayersGroup.Controls.Add(Me.st9)
        Me.LayersGroup.Controls.Add(Me.st8)
        Me.LayersGroup.Controls.Add(Me.st7)
        Me.LayersGroup.Controls.Add(Me.st6)
        Me.LayersGroup.Controls.Add(Me.st5)
        Me.LayersGroup.Controls.Add(Me.st4)
        Me.LayersGroup.Controls.Add(Me.st3)
        Me.LayersGroup.Controls.Add(Me.st2)
        Me.LayersGroup.Controls.Add(Me.st1)
        Me.LayersGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LayersGroup.Location = New System.Drawing.Point(5, 2)
        Me.LayersGroup.Name = "LayersGroup"
        Me.LayersGroup.Size = New System.Drawing.Size(218, 261)
        Me.LayersGroup.TabIndex = 4
        Me.LayersGroup.TabStop = False
        Me.LayersGroup.Text = "Generic Layers"
        '
        'AirTypeCombo
        '
        Me.AirTypeCombo.Items.AddRange(New Object() {"STANDARD ", "Contaminant 1", "Contaminant 2", "Contaminant 3", "Contaminant 4", "Contaminant 5", "Contaminant 6", "Contaminant 7", "Contaminant 8", "Contaminant 9", "Contaminant 10"})
        Me.AirTypeCombo.Location = New System.Drawing.Point(61, 228)
        Me.AirTypeCombo.Name = "AirTypeCombo"
        Me.AirTypeCombo.Size = New System.Drawing.Size(140, 21)
        Me.AirTypeCombo.TabIndex = 15
        Me.AirTypeCombo.Visible = False
        '
        'st24
        '
        Me.st24.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.st24.Location = New System.Drawing.Point(117, 187)
        Me.st24.Name = "st24"
        Me.st24.Size = New System.Drawing.Size(21, 20)
        Me.st24.TabIndex = 13
        Me.st24.TabStop = False
        '
        'st23
        '
        Me.st23.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.st23.Location = New System.Drawing.Point(117, 165)
        Me.st23.Name = "st23"
        Me.st23.Size = New System.Drawing.Size(21, 20)
        Me.st23.TabIndex = 13
        Me.st23.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(18, 228)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 21)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Air Type"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Visible = False
        '
        'st22
        '
        Me.st22.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.st22.Location = New System.Drawing.Point(117, 143)
        Me.st22.Name = "st22"
        Me.st22.Size = New System.Drawing.Size(21, 20)
        Me.st22.TabIndex = 13
        Me.st22.TabStop = False
        '
        'st21
        '
        Me.st21.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.st21.Location = New System.Drawing.Point(117, 121)
        Me.st21.Name = "st21"
        Me.st21.Size = New System.Drawing.Size(21, 20)
        Me.st21.TabIndex = 13
        Me.st21.TabStop = False
        '
        'st20
        '
        Me.st20.BackColor = System.Drawing.Color.Brown
        Me.st20.Location = New System.Drawing.Point(117, 99)
        Me.st20.Name = "st20"
        Me.st20.Size = New System.Drawing.Size(21, 20)
        Me.st20.TabIndex = 13
        Me.st20.TabStop = False
        '
        'st19
        '
        Me.st19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.st19.Location = New System.Drawing.Point(117, 77)
        Me.st19.Name = "st19"
        Me.st19.Size = New System.Drawing.Size(21, 20)
        Me.st19.TabIndex = 13
        Me.st19.TabStop = False
        '
        'st18
        '
        Me.st18.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.st18.Location = New System.Drawing.Point(117, 55)
        Me.st18.Name = "st18"
        Me.st18.Size = New System.Drawing.Size(21, 20)
        Me.st18.TabIndex = 13
        Me.st18.TabStop = False
        '
        'st17
        '
        Me.st17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.st17.Location = New System.Drawing.Point(117, 33)
        Me.st17.Name = "st17"
        Me.st17.Size = New System.Drawing.Size(21, 20)
        Me.st17.TabIndex = 13
        Me.st17.TabStop = False
        '
        'st16
        '
        Me.st16.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.st16.Location = New System.Drawing.Point(117, 11)
        Me.st16.Name = "st16"
        Me.st16.Size = New System.Drawing.Size(21, 20)
        Me.st16.TabIndex = 13
        Me.st16.TabStop = False
        '
        'st15
        '
        Me.st15.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.st15.Location = New System.Drawing.Point(95, 187)
        Me.st15.Name = "st15"
        Me.st15.Size = New System.Drawing.Size(21, 20)
        Me.st15.TabIndex = 13
        Me.st15.TabStop = False
        '
        'st14
        '
        Me.st14.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.st14.Location = New System.Drawing.Point(95, 165)
        Me.st14.Name = "st14"
        Me.st14.Size = New System.Drawing.Size(21, 20)
        Me.st14.TabIndex = 13
        Me.st14.TabStop = False
        '
        'st13
        '
        Me.st13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.st13.Location = New System.Drawing.Point(95, 143)
        Me.st13.Name = "st13"
        Me.st13.Size = New System.Drawing.Size(21, 20)
        Me.st13.TabIndex = 13
        Me.st13.TabStop = False
        '
        'st12
        '
        Me.st12.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.st12.Location = New System.Drawing.Point(95, 121)
        Me.st12.Name = "st12"
        Me.st12.Size = New System.Drawing.Size(21, 20)
        Me.st12.TabIndex = 13
        Me.st12.TabStop = False
        '
        'st11
        '
        Me.st11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.st11.Location = New System.Drawing.Point(95, 99)
        Me.st11.Name = "st11"
        Me.st11.Size = New System.Drawing.Size(21, 20)
        Me.st11.TabIndex = 13
        Me.st11.TabStop = False
        '
        'st10
        '
        Me.st10.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.st10.Location = New System.Drawing.Point(95, 77)
        Me.st10.Name = "st10"
        Me.st10.Size = New System.Drawing.Size(21, 20)
        Me.st10.TabIndex = 13
        Me.st10.TabStop = False
        '
        'st9
        '
        Me.st9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.st9.Location = New System.Drawing.Point(95, 55)
        Me.st9.Name = "st9"
        Me.st9.Size = New System.Drawing.Size(21, 20)
        Me.st9.TabIndex = 13
        Me.st9.TabStop = False
        '
        'st8
        '
        Me.st8.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.st8.Location = New System.Drawing.Point(95, 33)
        Me.st8.Name = "st8"
        Me.st8.Size = New System.Drawing.Size(21, 20)
        Me.st8.TabIndex = 13
        Me.st8.TabStop = False
        '
        'st7
        '
        Me.st7.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.st7.Location = New System.Drawing.Point(95, 11)
        Me.st7.Name = "st7"
        Me.st7.Size = New System.Drawing.Size(21, 20)
        Me.st7.TabIndex = 13
        Me.st7.TabStop = False
        '
        'st6
        '
        Me.st6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.st6.Location = New System.Drawing.Point(73, 187)
        Me.st6.Name = "st6"
        Me.st6.Size = New System.Drawing.Size(21, 20)
        Me.st6.TabIndex = 13
        Me.st6.TabStop = False
        '
        'st5
        '
        Me.st5.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.st5.Location = New System.Drawing.Point(73, 165)
        Me.st5.Name = "st5"
        Me.st5.Size = New System.Drawing.Size(21, 20)
        Me.st5.TabIndex = 13
        Me.st5.TabStop = False
        '
        'st4
        '
        Me.st4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.st4.Location = New System.Drawing.Point(73, 143)
        Me.st4.Name = "st4"
        Me.st4.Size = New System.Drawing.Size(21, 20)
        Me.st4.TabIndex = 13
        Me.st4.TabStop = False
        '
        'st3
        '
        Me.st3.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.st3.Location = New System.Drawing.Point(73, 121)
        Me.st3.Name = "st3"
        Me.st3.Size = New System.Drawing.Size(21, 20)
        Me.st3.TabIndex = 13
        Me.st3.TabStop = False
        '
        'st2
        '
        Me.st2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.st2.Location = New System.Drawing.Point(73, 99)
        Me.st2.Name = "st2"
        Me.st2.Size = New System.Drawing.Size(21, 20)
        Me.st2.TabIndex = 13
        Me.st2.TabStop = False
        '
        'st1
        '
        Me.st1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.st1.Location = New System.Drawing.Point(73, 11)
        Me.st1.Name = "st1"
        Me.st1.Size = New System.Drawing.Size(21, 20)
        Me.st1.TabIndex = 13
        Me.st1.TabStop = False
        '
        'SecondaryLayerCombo
        '
        Me.SecondaryLayerCombo.Items.AddRange(New Object() {"STANDARD ", "Contaminant 1", "Contaminant 2", "Contaminant 3", "Contaminant 4", "Contaminant 5", "Contaminant 6", "Contaminant 7", "Contaminant 8", "Contaminant 9", "Contaminant 10"})
        Me.SecondaryLayerCombo.Location = New System.Drawing.Point(301, 7)
        Me.SecondaryLayerCombo.Name = "SecondaryLayerCombo"
        Me.SecondaryLayerCombo.Size = New System.Drawing.Size(283, 21)
        Me.SecondaryLayerCombo.TabIndex = 2
        Me.SecondaryLayerCombo.Visible = False
        '
        'PrimaryLayerCombo
        '
        Me.PrimaryLayerCombo.Items.AddRange(New Object() {"STANDARD ", "Contaminant 1", "Contaminant 2", "Contaminant 3", "Contaminant 4", "Contaminant 5", "Contaminant 6", "Contaminant 7", "Contaminant 8", "Contaminant 9", "Contaminant 10"})
        Me.PrimaryLayerCombo.Location = New System.Drawing.Point(301, 54)
        Me.PrimaryLayerCombo.Name = "PrimaryLayerCombo"
        Me.PrimaryLayerCombo.Size = New System.Drawing.Size(283, 21)
        Me.PrimaryLayerCombo.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 100)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 0
        '
        'CancButton
        '
        Me.CancButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CancButton.Location = New System.Drawing.Point(80, 3)
        Me.CancButton.Name = "CancButton"
        Me.CancButton.Size = New System.Drawing.Size(61, 23)
        Me.CancButton.TabIndex = 63
        Me.CancButton.Text = "Cancel"
        '
        'AccButton
        '
        Me.AccButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.AccButton.Location = New System.Drawing.Point(5, 3)
        Me.AccButton.Name = "AccButton"
        Me.AccButton.Size = New System.Drawing.Size(61, 23)
        Me.AccButton.TabIndex = 62
        Me.AccButton.Text = "OK"
        '
        'SolidGroup
        '
        Me.SolidGroup.Controls.Add(Me.lbuVolume)
        Me.SolidGroup.Controls.Add(Me.lbuHeight)
        Me.SolidGroup.Controls.Add(Me.Label4)
        Me.SolidGroup.Controls.Add(Me.Label5)
        Me.SolidGroup.Controls.Add(Me.PointsGrid)
        Me.SolidGroup.Controls.Add(Me.VolumeText)
        Me.SolidGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SolidGroup.Location = New System.Drawing.Point(5, 269)
        Me.SolidGroup.Name = "SolidGroup"
        Me.SolidGroup.Size = New System.Drawing.Size(344, 543)
        Me.SolidGroup.TabIndex = 4
        Me.SolidGroup.TabStop = False
        Me.SolidGroup.Text = "Solid          Points and Volume"
        '
        'lbuVolume
        '
        Me.lbuVolume.Location = New System.Drawing.Point(60, 519)
        Me.lbuVolume.Name = "lbuVolume"
        Me.lbuVolume.Size = New System.Drawing.Size(69, 20)
        Me.lbuVolume.TabIndex = 4
        Me.lbuVolume.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbuHeight
        '
        Me.lbuHeight.Location = New System.Drawing.Point(155, 519)
        Me.lbuHeight.Name = "lbuHeight"
        Me.lbuHeight.Size = New System.Drawing.Size(69, 20)
        Me.lbuHeight.TabIndex = 1
        Me.lbuHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(5, 519)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 21)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Volume"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(133, 519)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 21)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "EL:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PointsGrid
        '
        Me.PointsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PointsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.X, Me.Y})
        Me.PointsGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.PointsGrid.Location = New System.Drawing.Point(5, 18)
        Me.PointsGrid.MultiSelect = False
        Me.PointsGrid.Name = "PointsGrid"
        Me.PointsGrid.RowHeadersWidth = 20
        Me.PointsGrid.Size = New System.Drawing.Size(337, 503)
        Me.PointsGrid.TabIndex = 1
        '
        'X
        '
        Me.X.HeaderText = "X"
        Me.X.Name = "X"
        Me.X.ToolTipText = "X Co-ordinate (Metres)"
        Me.X.Width = 50
        '
        'Y
        '
        Me.Y.HeaderText = "Y"
        Me.Y.Name = "Y"
        Me.Y.ToolTipText = "Y Co-ordinate (Metres)"
        Me.Y.Width = 50
        '
        'VolumeText
        '
        Me.VolumeText.Location = New System.Drawing.Point(191, 518)
        Me.VolumeText.Name = "VolumeText"
        Me.VolumeText.Size = New System.Drawing.Size(152, 20)
        Me.VolumeText.TabIndex = 3
        Me.VolumeText.Visible = False
        '
        'PeopleHeatSourceGroup
        '
        Me.PeopleHeatSourceGroup.Controls.Add(Me.nmNumberOfPeople)
        Me.PeopleHeatSourceGroup.Controls.Add(Me.Label12)
        Me.PeopleHeatSourceGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PeopleHeatSourceGroup.Location = New System.Drawing.Point(3, 82)
        Me.PeopleHeatSourceGroup.Name = "PeopleHeatSourceGroup"
        Me.PeopleHeatSourceGroup.Size = New System.Drawing.Size(165, 45)
        Me.PeopleHeatSourceGroup.TabIndex = 1
        Me.PeopleHeatSourceGroup.TabStop = False
        Me.PeopleHeatSourceGroup.Text = "People Heat Source          "
        '
        'nmNumberOfPeople
        '
        Me.nmNumberOfPeople.Location = New System.Drawing.Point(126, 17)
        Me.nmNumberOfPeople.Name = "nmNumberOfPeople"
        Me.nmNumberOfPeople.Size = New System.Drawing.Size(36, 20)
        Me.nmNumberOfPeople.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 23)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Number of People"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeatSourceGroup
        '
        Me.HeatSourceGroup.Controls.Add(Me.Label26)
        Me.HeatSourceGroup.Controls.Add(Me.SensibleHeatSource)
        Me.HeatSourceGroup.Controls.Add(Me.lbuSensibleHeat)
        Me.HeatSourceGroup.Controls.Add(Me.MoistureSource)
        Me.HeatSourceGroup.Controls.Add(Me.Label15)
        Me.HeatSourceGroup.Controls.Add(Me.lbuMoisture)
        Me.HeatSourceGroup.Controls.Add(Me.LatentHeatSource)
        Me.HeatSourceGroup.Controls.Add(Me.Label13)
        Me.HeatSourceGroup.Controls.Add(Me.lbuLatentHeat)
        Me.HeatSourceGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.HeatSourceGroup.Location = New System.Drawing.Point(4, 131)
        Me.HeatSourceGroup.Name = "HeatSourceGroup"
        Me.HeatSourceGroup.Size = New System.Drawing.Size(164, 95)
        Me.HeatSourceGroup.TabIndex = 2
        Me.HeatSourceGroup.TabStop = False
        Me.HeatSourceGroup.Text = "General Heat Sources              "
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(72, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 23)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Input"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SensibleHeatSource
        '
        Me.SensibleHeatSource.Location = New System.Drawing.Point(74, 36)
        Me.SensibleHeatSource.Name = "SensibleHeatSource"
        Me.SensibleHeatSource.Size = New System.Drawing.Size(50, 20)
        Me.SensibleHeatSource.TabIndex = 2
        '
        'lbuSensibleHeat
        '
        Me.lbuSensibleHeat.Location = New System.Drawing.Point(13, 36)
        Me.lbuSensibleHeat.Name = "lbuSensibleHeat"
        Me.lbuSensibleHeat.Size = New System.Drawing.Size(61, 23)
        Me.lbuSensibleHeat.TabIndex = 0
        Me.lbuSensibleHeat.Text = "Sensible:"
        Me.lbuSensibleHeat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MoistureSource
        '
        Me.MoistureSource.Location = New System.Drawing.Point(74, 66)
        Me.MoistureSource.Name = "MoistureSource"
        Me.MoistureSource.Size = New System.Drawing.Size(50, 20)
        Me.MoistureSource.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(126, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 23)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Units"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbuMoisture
        '
        Me.lbuMoisture.Location = New System.Drawing.Point(14, 66)
        Me.lbuMoisture.Name = "lbuMoisture"
        Me.lbuMoisture.Size = New System.Drawing.Size(60, 23)
        Me.lbuMoisture.TabIndex = 0
        Me.lbuMoisture.Text = "Moisture:"
        Me.lbuMoisture.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LatentHeatSource
        '
        Me.LatentHeatSource.Location = New System.Drawing.Point(74, 51)
        Me.LatentHeatSource.Name = "LatentHeatSource"
        Me.LatentHeatSource.Size = New System.Drawing.Size(50, 20)
        Me.LatentHeatSource.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(13, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "(Units are Kw and Kgs/s)"
        '
        'lbuLatentHeat
        '
        Me.lbuLatentHeat.Location = New System.Drawing.Point(13, 51)
        Me.lbuLatentHeat.Name = "lbuLatentHeat"
        Me.lbuLatentHeat.Size = New System.Drawing.Size(60, 23)
        Me.lbuLatentHeat.TabIndex = 0
        Me.lbuLatentHeat.Text = "Latent:"
        Me.lbuLatentHeat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoomActivity
        '
        Me.cmbRoomActivity.DropDownHeight = 300
        Me.cmbRoomActivity.FormattingEnabled = True
        Me.cmbRoomActivity.Location = New System.Drawing.Point(3, 51)
        Me.cmbRoomActivity.Name = "cmbRoomActivity"
        Me.cmbRoomActivity.Size = New System.Drawing.Size(345, 21)
        Me.cmbRoomActivity.TabIndex = 2
        '
        'MetabolicRateSensible
        '
        Me.MetabolicRateSensible.Location = New System.Drawing.Point(75, 60)
        Me.MetabolicRateSensible.Name = "MetabolicRateSensible"
        Me.MetabolicRateSensible.Size = New System.Drawing.Size(39, 20)
        Me.MetabolicRateSensible.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(15, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 23)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Sensible:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbuMetaRateS
        '
        Me.lbuMetaRateS.Location = New System.Drawing.Point(120, 60)
        Me.lbuMetaRateS.Name = "lbuMetaRateS"
        Me.lbuMetaRateS.Size = New System.Drawing.Size(104, 21)
        Me.lbuMetaRateS.TabIndex = 25
        Me.lbuMetaRateS.Text = "------"
        Me.lbuMetaRateS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkHeatPicture
        '
        Me.chkHeatPicture.Location = New System.Drawing.Point(178, 171)
        Me.chkHeatPicture.Name = "chkHeatPicture"
        Me.chkHeatPicture.Size = New System.Drawing.Size(18, 14)
        Me.chkHeatPicture.TabIndex = 1
        Me.chkHeatPicture.TabStop = False
        '
        'chkHeatActive
        '
        Me.chkHeatActive.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkHeatActive.Location = New System.Drawing.Point(5, -1)
        Me.chkHeatActive.Name = "chkHeatActive"
        Me.chkHeatActive.Size = New System.Drawing.Size(202, 24)
        Me.chkHeatActive.TabIndex = 1
        Me.chkHeatActive.Text = "Enable Heat (or Humidity / Temp) Source"
        '
        'ContaminantTab
        '
        Me.ContaminantTab.Controls.Add(Me.chkContaminantPicture)
        Me.ContaminantTab.Controls.Add(Me.ContaminantSourceGroup)
        Me.ContaminantTab.Controls.Add(Me.chkContaminantActive)
        Me.ContaminantTab.Location = New System.Drawing.Point(4, 29)
        Me.ContaminantTab.Name = "ContaminantTab"
        Me.ContaminantTab.Size = New System.Drawing.Size(1119, 908)
        Me.ContaminantTab.TabIndex = 3
        Me.ContaminantTab.Text = "Contaminant"
        Me.ContaminantTab.UseVisualStyleBackColor = True
        '
        'chkContaminantPicture
        '
        Me.chkContaminantPicture.Location = New System.Drawing.Point(177, 72)
        Me.chkContaminantPicture.Name = "chkContaminantPicture"
        Me.chkContaminantPicture.Size = New System.Drawing.Size(18, 14)
        Me.chkContaminantPicture.TabIndex = 5
        Me.chkContaminantPicture.TabStop = False
        '
        'ContaminantSourceGroup
        '
        Me.ContaminantSourceGroup.Controls.Add(Me.txtDustDensity)
        Me.ContaminantSourceGroup.Controls.Add(Me.Label9)
        Me.ContaminantSourceGroup.Controls.Add(Me.lbuDustDensity)
        Me.ContaminantSourceGroup.Controls.Add(Me.txtContaminantSource)
        Me.ContaminantSourceGroup.Controls.Add(Me.Label16)
        Me.ContaminantSourceGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ContaminantSourceGroup.Location = New System.Drawing.Point(6, 13)
        Me.ContaminantSourceGroup.Name = "ContaminantSourceGroup"
        Me.ContaminantSourceGroup.Size = New System.Drawing.Size(170, 88)
        Me.ContaminantSourceGroup.TabIndex = 3
        Me.ContaminantSourceGroup.TabStop = False
        Me.ContaminantSourceGroup.Text = "Contaminant Source          "
        '
        'txtDustDensity
        '
        Me.txtDustDensity.Location = New System.Drawing.Point(77, 32)
        Me.txtDustDensity.Name = "txtDustDensity"
        Me.txtDustDensity.Size = New System.Drawing.Size(38, 20)
        Me.txtDustDensity.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(123, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 23)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Units"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbuDustDensity
        '
        Me.lbuDustDensity.Location = New System.Drawing.Point(4, 31)
        Me.lbuDustDensity.Name = "lbuDustDensity"
        Me.lbuDustDensity.Size = New System.Drawing.Size(80, 23)
        Me.lbuDustDensity.TabIndex = 13
        Me.lbuDustDensity.Text = "Dust Density"
        Me.lbuDustDensity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtContaminantSource
        '
        Me.txtContaminantSource.Location = New System.Drawing.Point(77, 61)
        Me.txtContaminantSource.Name = "txtContaminantSource"
        Me.txtContaminantSource.Size = New System.Drawing.Size(38, 20)
        Me.txtContaminantSource.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(5, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 23)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Intensity"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkContaminantActive
        '
        Me.chkContaminantActive.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkContaminantActive.Location = New System.Drawing.Point(6, 1)
        Me.chkContaminantActive.Name = "chkContaminantActive"
        Me.chkContaminantActive.Size = New System.Drawing.Size(225, 24)
        Me.chkContaminantActive.TabIndex = 4
        Me.chkContaminantActive.Text = "Enable Contaminant Source"
        '
        'cmdRoomActivity
        '
        Me.cmdRoomActivity.Location = New System.Drawing.Point(16, 35)
        Me.cmdRoomActivity.Name = "cmdRoomActivity"
        Me.cmdRoomActivity.Size = New System.Drawing.Size(106, 13)
        Me.cmdRoomActivity.TabIndex = 2
        Me.cmdRoomActivity.Text = "Room Activity"
        '
        'cmdAirType
        '
        Me.cmdAirType.Location = New System.Drawing.Point(5, 223)
        Me.cmdAirType.Name = "cmdAirType"
        Me.cmdAirType.Size = New System.Drawing.Size(73, 13)
        Me.cmdAirType.TabIndex = 15
        Me.cmdAirType.Text = "Air Type"
        Me.cmdAirType.Visible = False
        '
        'cmdPrimaryLayer
        '
        Me.cmdPrimaryLayer.Location = New System.Drawing.Point(235, 58)
        Me.cmdPrimaryLayer.Name = "cmdPrimaryLayer"
        Me.cmdPrimaryLayer.Size = New System.Drawing.Size(74, 13)
        Me.cmdPrimaryLayer.TabIndex = 2
        Me.cmdPrimaryLayer.Text = "Primary Layer"
        '
        'cmdSecondaryLayer
        '
        Me.cmdSecondaryLayer.Location = New System.Drawing.Point(235, 11)
        Me.cmdSecondaryLayer.Name = "cmdSecondaryLayer"
        Me.cmdSecondaryLayer.Size = New System.Drawing.Size(71, 13)
        Me.cmdSecondaryLayer.TabIndex = 3
        Me.cmdSecondaryLayer.Text = "Li&nk To:"
        '
        'GroupHotCold
        '
        Me.GroupHotCold.Controls.Add(Me.CmdHeat2)
        Me.GroupHotCold.Controls.Add(Me.cmbHeatPreset)
        Me.GroupHotCold.Controls.Add(Me.MetabolicRateLatent)
        Me.GroupHotCold.Controls.Add(Me.Label7)
        Me.GroupHotCold.Controls.Add(Me.lbuMetaRateL)
        Me.GroupHotCold.Controls.Add(Me.MetabolicRateSensible)
        Me.GroupHotCold.Controls.Add(Me.Label6)
        Me.GroupHotCold.Controls.Add(Me.lbuMetaRateS)
        Me.GroupHotCold.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupHotCold.Location = New System.Drawing.Point(5, 78)
        Me.GroupHotCold.Name = "GroupHotCold"
        Me.GroupHotCold.Size = New System.Drawing.Size(348, 109)
        Me.GroupHotCold.TabIndex = 3
        Me.GroupHotCold.TabStop = False
        Me.GroupHotCold.Text = "People Activity / Design Temperature Presets              "
        '
        'CmdHeat2
        '
        Me.CmdHeat2.Location = New System.Drawing.Point(10, -1)
        Me.CmdHeat2.Name = "CmdHeat2"
        Me.CmdHeat2.Size = New System.Drawing.Size(133, 13)
        Me.CmdHeat2.TabIndex = 31
        Me.CmdHeat2.Text = "People Activity"
        '
        'cmbHeatPreset
        '
        Me.cmbHeatPreset.DropDownHeight = 300
        Me.cmbHeatPreset.FormattingEnabled = True
        Me.cmbHeatPreset.Location = New System.Drawing.Point(7, 15)
        Me.cmbHeatPreset.Name = "cmbHeatPreset"
        Me.cmbHeatPreset.Size = New System.Drawing.Size(232, 21)
        Me.cmbHeatPreset.TabIndex = 30
        '
        'MetabolicRateLatent
        '
        Me.MetabolicRateLatent.Location = New System.Drawing.Point(75, 80)
        Me.MetabolicRateLatent.Name = "MetabolicRateLatent"
        Me.MetabolicRateLatent.Size = New System.Drawing.Size(39, 20)
        Me.MetabolicRateLatent.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(15, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 23)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Latent:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbuMetaRateL
        '
        Me.lbuMetaRateL.Location = New System.Drawing.Point(120, 80)
        Me.lbuMetaRateL.Name = "lbuMetaRateL"
        Me.lbuMetaRateL.Size = New System.Drawing.Size(104, 21)
        Me.lbuMetaRateL.TabIndex = 27
        Me.lbuMetaRateL.Text = "------"
        Me.lbuMetaRateL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.DataGridGas)
        Me.GroupBox9.Controls.Add(Me.Panel5)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox9.Location = New System.Drawing.Point(5, 115)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(347, 692)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "  Gas, Particles and Moisture Sources /Sinks             "
        '
        'DataGridGas
        '
        Me.DataGridGas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridGas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clnGasName, Me.clnGasValue, Me.clnGasUnit, Me.clnGasFixed})
        Me.DataGridGas.Location = New System.Drawing.Point(4, 122)
        Me.DataGridGas.Name = "DataGridGas"
        Me.DataGridGas.RowHeadersVisible = False
        Me.DataGridGas.Size = New System.Drawing.Size(334, 570)
        Me.DataGridGas.TabIndex = 3
        '
        'clnGasName
        '
        Me.clnGasName.HeaderText = "Name"
        Me.clnGasName.Name = "clnGasName"
        Me.clnGasName.ReadOnly = True
        Me.clnGasName.Width = 103
        '
        'clnGasValue
        '
        Me.clnGasValue.HeaderText = "Input"
        Me.clnGasValue.Name = "clnGasValue"
        '
        'clnGasUnit
        '
        Me.clnGasUnit.HeaderText = "Units"
        Me.clnGasUnit.Name = "clnGasUnit"
        Me.clnGasUnit.ReadOnly = True
        Me.clnGasUnit.Width = 50
        '
        'clnGasFixed
        '
        Me.clnGasFixed.HeaderText = "Off"
        Me.clnGasFixed.Name = "clnGasFixed"
        Me.clnGasFixed.ToolTipText = "No Mitigation For this Layer"
        Me.clnGasFixed.Width = 40
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.cmdGas2)
        Me.Panel5.Controls.Add(Me.CalcGasMake)
        Me.Panel5.Controls.Add(Me.chkGasActive)
        Me.Panel5.Controls.Add(Me.cmbGas)
        Me.Panel5.Location = New System.Drawing.Point(7, 20)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(331, 96)
        Me.Panel5.TabIndex = 1
        '
        'cmdGas2
        '
        Me.cmdGas2.Location = New System.Drawing.Point(5, -1)
        Me.cmdGas2.Name = "cmdGas2"
        Me.cmdGas2.Size = New System.Drawing.Size(75, 13)
        Me.cmdGas2.TabIndex = 3
        Me.cmdGas2.Text = "Gas"
        '
        'CalcGasMake
        '
        Me.CalcGasMake.Location = New System.Drawing.Point(5, 60)
        Me.CalcGasMake.Name = "CalcGasMake"
        Me.CalcGasMake.Size = New System.Drawing.Size(87, 24)
        Me.CalcGasMake.TabIndex = 2
        Me.CalcGasMake.Text = "Calcs"
        '
        'chkGasActive
        '
        Me.chkGasActive.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkGasActive.Location = New System.Drawing.Point(15, 30)
        Me.chkGasActive.Name = "chkGasActive"
        Me.chkGasActive.Size = New System.Drawing.Size(171, 24)
        Me.chkGasActive.TabIndex = 1
        Me.chkGasActive.Text = "Gas Active"
        '
        'cmbGas
        '
        Me.cmbGas.DropDownHeight = 300
        Me.cmbGas.Location = New System.Drawing.Point(5, 8)
        Me.cmbGas.Name = "cmbGas"
        Me.cmbGas.Size = New System.Drawing.Size(317, 21)
        Me.cmbGas.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lbuSeconds4)
        Me.GroupBox7.Controls.Add(Me.lbuSeconds5)
        Me.GroupBox7.Controls.Add(Me.Label63)
        Me.GroupBox7.Controls.Add(Me.lblReleaseDelay)
        Me.GroupBox7.Controls.Add(Me.RBSteady)
        Me.GroupBox7.Controls.Add(Me.RBSmokeLogDecay)
        Me.GroupBox7.Controls.Add(Me.txtReleaseDelay)
        Me.GroupBox7.Controls.Add(Me.RBSmokeLinearDecay)
        Me.GroupBox7.Controls.Add(Me.RBSmokeTime)
        Me.GroupBox7.Controls.Add(Me.txtReleaseTime)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox7.Location = New System.Drawing.Point(5, 151)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(344, 130)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Dynamic Contaminant Release                   "
        '
        'lbuSeconds4
        '
        Me.lbuSeconds4.Location = New System.Drawing.Point(282, 47)
        Me.lbuSeconds4.Name = "lbuSeconds4"
        Me.lbuSeconds4.Size = New System.Drawing.Size(48, 25)
        Me.lbuSeconds4.TabIndex = 19
        Me.lbuSeconds4.Text = "Steps"
        Me.lbuSeconds4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbuSeconds5
        '
        Me.lbuSeconds5.Location = New System.Drawing.Point(282, 21)
        Me.lbuSeconds5.Name = "lbuSeconds5"
        Me.lbuSeconds5.Size = New System.Drawing.Size(48, 25)
        Me.lbuSeconds5.TabIndex = 18
        Me.lbuSeconds5.Text = "Steps"
        Me.lbuSeconds5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(6, 72)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(138, 23)
        Me.Label63.TabIndex = 7
        Me.Label63.Text = "Release Time Delay"
        '
        'lblReleaseDelay
        '
        Me.lblReleaseDelay.Location = New System.Drawing.Point(161, 21)
        Me.lblReleaseDelay.Name = "lblReleaseDelay"
        Me.lblReleaseDelay.Size = New System.Drawing.Size(63, 15)
        Me.lblReleaseDelay.TabIndex = 22
        Me.lblReleaseDelay.Text = "Dilution"
        Me.lblReleaseDelay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBSteady
        '
        Me.RBSteady.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RBSteady.Location = New System.Drawing.Point(6, 21)
        Me.RBSteady.Name = "RBSteady"
        Me.RBSteady.Size = New System.Drawing.Size(108, 16)
        Me.RBSteady.TabIndex = 0
        Me.RBSteady.TabStop = True
        Me.RBSteady.Text = "Steady State"
        Me.RBSteady.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBSmokeLogDecay
        '
        Me.RBSmokeLogDecay.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RBSmokeLogDecay.Location = New System.Drawing.Point(6, 46)
        Me.RBSmokeLogDecay.Name = "RBSmokeLogDecay"
        Me.RBSmokeLogDecay.Size = New System.Drawing.Size(141, 20)
        Me.RBSmokeLogDecay.TabIndex = 1
        Me.RBSmokeLogDecay.TabStop = True
        Me.RBSmokeLogDecay.Text = "Log Decay"
        '
        'txtReleaseDelay
        '
        Me.txtReleaseDelay.Location = New System.Drawing.Point(234, 72)
        Me.txtReleaseDelay.Name = "txtReleaseDelay"
        Me.txtReleaseDelay.Size = New System.Drawing.Size(43, 20)
        Me.txtReleaseDelay.TabIndex = 7
        '
        'RBSmokeLinearDecay
        '
        Me.RBSmokeLinearDecay.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RBSmokeLinearDecay.Location = New System.Drawing.Point(163, 46)
        Me.RBSmokeLinearDecay.Name = "RBSmokeLinearDecay"
        Me.RBSmokeLinearDecay.Size = New System.Drawing.Size(89, 20)
        Me.RBSmokeLinearDecay.TabIndex = 2
        Me.RBSmokeLinearDecay.TabStop = True
        Me.RBSmokeLinearDecay.Text = "Decay"
        '
        'RBSmokeTime
        '
        Me.RBSmokeTime.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RBSmokeTime.Location = New System.Drawing.Point(6, 97)
        Me.RBSmokeTime.Name = "RBSmokeTime"
        Me.RBSmokeTime.Size = New System.Drawing.Size(116, 19)
        Me.RBSmokeTime.TabIndex = 4
        Me.RBSmokeTime.TabStop = True
        Me.RBSmokeTime.Text = "Time Steps"
        '
        'txtReleaseTime
        '
        Me.txtReleaseTime.Location = New System.Drawing.Point(234, 97)
        Me.txtReleaseTime.Name = "txtReleaseTime"
        Me.txtReleaseTime.Size = New System.Drawing.Size(43, 20)
        Me.txtReleaseTime.TabIndex = 5
        '
        'FireTab
        '
        Me.FireTab.Controls.Add(Me.chkDynamicMonitor)
        Me.FireTab.Controls.Add(Me.GrpFire)
        Me.FireTab.Location = New System.Drawing.Point(4, 29)
        Me.FireTab.Name = "FireTab"
        Me.FireTab.Size = New System.Drawing.Size(1119, 908)
        Me.FireTab.TabIndex = 4
        Me.FireTab.Text = "Fire and Data Source"
        Me.FireTab.UseVisualStyleBackColor = True
        '
        'chkDynamicMonitor
        '
        Me.chkDynamicMonitor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkDynamicMonitor.Location = New System.Drawing.Point(14, 9)
        Me.chkDynamicMonitor.Name = "chkDynamicMonitor"
        Me.chkDynamicMonitor.Size = New System.Drawing.Size(335, 24)
        Me.chkDynamicMonitor.TabIndex = 27
        Me.chkDynamicMonitor.Text = "Fire Zone uses Dynamic Monitored Quantity"
        '
        'GrpFire
        '
        Me.GrpFire.Controls.Add(Me.GroupBox11)
        Me.GrpFire.Controls.Add(Me.GroupBox10)
        Me.GrpFire.Controls.Add(Me.GroupDataBox)
        Me.GrpFire.Controls.Add(Me.FixHeatGroup)
        Me.GrpFire.Controls.Add(Me.GroupSmoke)
        Me.GrpFire.Location = New System.Drawing.Point(4, 35)
        Me.GrpFire.Name = "GrpFire"
        Me.GrpFire.Size = New System.Drawing.Size(355, 868)
        Me.GrpFire.TabIndex = 0
        Me.GrpFire.TabStop = False
        Me.GrpFire.Text = "Fire        "
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.EventList)
        Me.GroupBox11.Controls.Add(Me.btnAddEvent)
        Me.GroupBox11.Location = New System.Drawing.Point(7, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(346, 177)
        Me.GroupBox11.TabIndex = 24
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Fire Timeline TimeEvent List          "
        '
        'EventList
        '
        Me.EventList.Location = New System.Drawing.Point(100, 14)
        Me.EventList.Name = "EventList"
        Me.EventList.Size = New System.Drawing.Size(239, 160)
        Me.EventList.TabIndex = 2
        '
        'btnAddEvent
        '
        Me.btnAddEvent.Location = New System.Drawing.Point(7, 14)
        Me.btnAddEvent.Name = "btnAddEvent"
        Me.btnAddEvent.Size = New System.Drawing.Size(86, 42)
        Me.btnAddEvent.TabIndex = 1
        Me.btnAddEvent.Text = "New Time Event"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.btnDeleteVentfire)
        Me.GroupBox10.Controls.Add(Me.cmbFireEvent)
        Me.GroupBox10.Controls.Add(Me.btnEditPresetVentfire)
        Me.GroupBox10.Controls.Add(Me.btnGraphItem)
        Me.GroupBox10.Controls.Add(Me.pictVentFireOnOff)
        Me.GroupBox10.Controls.Add(Me.chkFireEvent)
        Me.GroupBox10.Location = New System.Drawing.Point(7, 187)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(346, 80)
        Me.GroupBox10.TabIndex = 25
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Fire Event           "
        '
        'btnDeleteVentfire
        '
        Me.btnDeleteVentfire.Location = New System.Drawing.Point(214, 52)
        Me.btnDeleteVentfire.Name = "btnDeleteVentfire"
        Me.btnDeleteVentfire.Size = New System.Drawing.Size(126, 20)
        Me.btnDeleteVentfire.TabIndex = 29
        Me.btnDeleteVentfire.Text = "Fire Event"
        '
        'cmbFireEvent
        '
        Me.cmbFireEvent.FormattingEnabled = True
        Me.cmbFireEvent.Location = New System.Drawing.Point(100, 23)
        Me.cmbFireEvent.Name = "cmbFireEvent"
        Me.cmbFireEvent.Size = New System.Drawing.Size(240, 21)
        Me.cmbFireEvent.TabIndex = 3
        '
        'btnEditPresetVentfire
        '
        Me.btnEditPresetVentfire.Location = New System.Drawing.Point(7, 18)
        Me.btnEditPresetVentfire.Name = "btnEditPresetVentfire"
        Me.btnEditPresetVentfire.Size = New System.Drawing.Size(86, 47)
        Me.btnEditPresetVentfire.TabIndex = 1
        Me.btnEditPresetVentfire.Text = "Fire Control Recipe"
        '
        'btnGraphItem
        '
        Me.btnGraphItem.Location = New System.Drawing.Point(214, 20)
        Me.btnGraphItem.Name = "btnGraphItem"
        Me.btnGraphItem.Size = New System.Drawing.Size(126, 28)
        Me.btnGraphItem.TabIndex = 2
        Me.btnGraphItem.Text = "Graph Item"
        '
        'pictVentFireOnOff
        '
        Me.pictVentFireOnOff.Location = New System.Drawing.Point(3, -1)
        Me.pictVentFireOnOff.Name = "pictVentFireOnOff"
        Me.pictVentFireOnOff.Size = New System.Drawing.Size(24, 21)
        Me.pictVentFireOnOff.TabIndex = 21
        Me.pictVentFireOnOff.TabStop = False
        '
        'chkFireEvent
        '
        Me.chkFireEvent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkFireEvent.Location = New System.Drawing.Point(7, 49)
        Me.chkFireEvent.Name = "chkFireEvent"
        Me.chkFireEvent.Size = New System.Drawing.Size(90, 24)
        Me.chkFireEvent.TabIndex = 1
        Me.chkFireEvent.Text = "Burn"
        '
        'GroupDataBox
        '
        Me.GroupDataBox.Controls.Add(Me.cmbExtendedData)
        Me.GroupDataBox.Controls.Add(Me.btnEditFavorites)
        Me.GroupDataBox.Controls.Add(Me.btnDeleteExtended)
        Me.GroupDataBox.Location = New System.Drawing.Point(7, 271)
        Me.GroupDataBox.Name = "GroupDataBox"
        Me.GroupDataBox.Size = New System.Drawing.Size(346, 56)
        Me.GroupDataBox.TabIndex = 19
        Me.GroupDataBox.TabStop = False
        Me.GroupDataBox.Text = "Personal Item        "
        '
        'cmbExtendedData
        '
        Me.cmbExtendedData.Location = New System.Drawing.Point(100, 24)
        Me.cmbExtendedData.Name = "cmbExtendedData"
        Me.cmbExtendedData.Size = New System.Drawing.Size(240, 21)
        Me.cmbExtendedData.TabIndex = 3
        '
        'btnEditFavorites
        '
        Me.btnEditFavorites.Location = New System.Drawing.Point(9, 21)
        Me.btnEditFavorites.Name = "btnEditFavorites"
        Me.btnEditFavorites.Size = New System.Drawing.Size(83, 26)
        Me.btnEditFavorites.TabIndex = 1
        Me.btnEditFavorites.Text = "New Personal Item"
        '
        'btnDeleteExtended
        '
        Me.btnDeleteExtended.Location = New System.Drawing.Point(195, 48)
        Me.btnDeleteExtended.Name = "btnDeleteExtended"
        Me.btnDeleteExtended.Size = New System.Drawing.Size(145, 20)
        Me.btnDeleteExtended.TabIndex = 2
        Me.btnDeleteExtended.Text = "Personal Item"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 103
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Input"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Off"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ToolTipText = "No Mitigation For this Layer"
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 103
        '
        'FixHeatGroup
        '
        Me.FixHeatGroup.Controls.Add(Me.txtFixedRH)
        Me.FixHeatGroup.Controls.Add(Me.txtFixedDB)
        Me.FixHeatGroup.Controls.Add(Me.Label14)
        Me.FixHeatGroup.Controls.Add(Me.lbuFixRH)
        Me.FixHeatGroup.Controls.Add(Me.Label18)
        Me.FixHeatGroup.Controls.Add(Me.lbuFixT)
        Me.FixHeatGroup.Controls.Add(Me.btnRemoveHeat)
        Me.FixHeatGroup.Controls.Add(Me.btnClearHeatFixes)
        Me.FixHeatGroup.Controls.Add(Me.btnRemovePeople)
        Me.FixHeatGroup.Controls.Add(Me.btnClearContaminants)
        Me.FixHeatGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.FixHeatGroup.Location = New System.Drawing.Point(7, 372)
        Me.FixHeatGroup.Name = "FixHeatGroup"
        Me.FixHeatGroup.Size = New System.Drawing.Size(346, 105)
        Me.FixHeatGroup.TabIndex = 4
        Me.FixHeatGroup.TabStop = False
        Me.FixHeatGroup.Text = "Design Heat / Humidity / Temp Sources and Contaminants          "
        '
        'txtFixedRH
        '
        Me.txtFixedRH.Location = New System.Drawing.Point(91, 73)
        Me.txtFixedRH.Name = "txtFixedRH"
        Me.txtFixedRH.Size = New System.Drawing.Size(55, 20)
        Me.txtFixedRH.TabIndex = 4
        '
        'txtFixedDB
        '
        Me.txtFixedDB.Location = New System.Drawing.Point(91, 48)
        Me.txtFixedDB.Name = "txtFixedDB"
        Me.txtFixedDB.Size = New System.Drawing.Size(55, 20)
        Me.txtFixedDB.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(152, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Deg C"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbuFixRH
        '
        Me.lbuFixRH.Location = New System.Drawing.Point(20, 73)
        Me.lbuFixRH.Name = "lbuFixRH"
        Me.lbuFixRH.Size = New System.Drawing.Size(62, 23)
        Me.lbuFixRH.TabIndex = 0
        Me.lbuFixRH.Text = "Temp Dry"
        Me.lbuFixRH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(153, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 23)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "% RH"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbuFixT
        '
        Me.lbuFixT.Location = New System.Drawing.Point(20, 48)
        Me.lbuFixT.Name = "lbuFixT"
        Me.lbuFixT.Size = New System.Drawing.Size(62, 23)
        Me.lbuFixT.TabIndex = 0
        Me.lbuFixT.Text = "Humidity"
        Me.lbuFixT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRemoveHeat
        '
        Me.btnRemoveHeat.Location = New System.Drawing.Point(202, 20)
        Me.btnRemoveHeat.Name = "btnRemoveHeat"
        Me.btnRemoveHeat.Size = New System.Drawing.Size(139, 20)
        Me.btnRemoveHeat.TabIndex = 2
        Me.btnRemoveHeat.Text = "Remove Heat and Humidity"
        '
        'btnClearHeatFixes
        '
        Me.btnClearHeatFixes.Location = New System.Drawing.Point(202, 0)
        Me.btnClearHeatFixes.Name = "btnClearHeatFixes"
        Me.btnClearHeatFixes.Size = New System.Drawing.Size(139, 20)
        Me.btnClearHeatFixes.TabIndex = 0
        Me.btnClearHeatFixes.Text = "Clear Heat and Humidity"
        '
        'btnRemovePeople
        '
        Me.btnRemovePeople.Location = New System.Drawing.Point(202, 60)
        Me.btnRemovePeople.Name = "btnRemovePeople"
        Me.btnRemovePeople.Size = New System.Drawing.Size(139, 20)
        Me.btnRemovePeople.TabIndex = 0
        Me.btnRemovePeople.Text = "Remove People"
        '
        'btnClearContaminants
        '
        Me.btnClearContaminants.Location = New System.Drawing.Point(202, 80)
        Me.btnClearContaminants.Name = "btnClearContaminants"
        Me.btnClearContaminants.Size = New System.Drawing.Size(139, 20)
        Me.btnClearContaminants.TabIndex = 1
        Me.btnClearContaminants.Text = "Clear Contaminants"
        '
        'GroupSmoke
        '
        Me.GroupSmoke.Controls.Add(Me.chkReportFresh)
        Me.GroupSmoke.Controls.Add(Me.chkReportSmoke)
        Me.GroupSmoke.Controls.Add(Me.txtIndexMain)
        Me.GroupSmoke.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupSmoke.Location = New System.Drawing.Point(7, 483)
        Me.GroupSmoke.Name = "GroupSmoke"
        Me.GroupSmoke.Size = New System.Drawing.Size(346, 105)
        Me.GroupSmoke.TabIndex = 18
        Me.GroupSmoke.TabStop = False
        Me.GroupSmoke.Text = "Data         "
        '
        'chkReportFresh
        '
        Me.chkReportFresh.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkReportFresh.Location = New System.Drawing.Point(6, 69)
        Me.chkReportFresh.Name = "chkReportFresh"
        Me.chkReportFresh.Size = New System.Drawing.Size(162, 19)
        Me.chkReportFresh.TabIndex = 2
        Me.chkReportFresh.Text = "Detect Fresh Air"
        '
        'chkReportSmoke
        '
        Me.chkReportSmoke.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkReportSmoke.Location = New System.Drawing.Point(6, 22)
        Me.chkReportSmoke.Name = "chkReportSmoke"
        Me.chkReportSmoke.Size = New System.Drawing.Size(162, 24)
        Me.chkReportSmoke.TabIndex = 1
        Me.chkReportSmoke.Text = "Report Smoke Front"
        '
        'txtIndexMain
        '
        Me.txtIndexMain.Location = New System.Drawing.Point(178, 20)
        Me.txtIndexMain.Name = "txtIndexMain"
        Me.txtIndexMain.Size = New System.Drawing.Size(109, 20)
        Me.txtIndexMain.TabIndex = 15
        Me.txtIndexMain.Visible = False
        '
        'InfoTab
        '
        Me.InfoTab.Controls.Add(Me.TreeView1)
        Me.InfoTab.Controls.Add(Me.GroupPanelHeatCalc2)
        Me.InfoTab.Location = New System.Drawing.Point(4, 29)
        Me.InfoTab.Name = "InfoTab"
        Me.InfoTab.Padding = New System.Windows.Forms.Padding(3)
        Me.InfoTab.Size = New System.Drawing.Size(1119, 908)
        Me.InfoTab.TabIndex = 1
        Me.InfoTab.Text = "Design Temps"
        Me.InfoTab.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(229, 47)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(183, 105)
        Me.TreeView1.TabIndex = 4
        '
        'GroupPanelHeatCalc2
        '
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label52)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuInfoP)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtInfoP)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label47)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtTotalPower)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtMOUT)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtMIN)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label35)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label46)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuSL)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuSS)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HDBIn)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HWBIn)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuTemp2)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuTemp3)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuELEV1)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HZ1)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label42)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuTemp1)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuTemp4)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HRHIn)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HSLOut)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label40)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HSSOut)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label39)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HRHOut)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HWBOut)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HDBOut)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label58)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuInfoQ)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtInfoQ)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label8)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label11)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuAirChange)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtInfoAirChange)
        Me.GroupPanelHeatCalc2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupPanelHeatCalc2.Location = New System.Drawing.Point(16, 183)
        Me.GroupPanelHeatCalc2.Name = "GroupPanelHeatCalc2"
        Me.GroupPanelHeatCalc2.Size = New System.Drawing.Size(396, 445)
        Me.GroupPanelHeatCalc2.TabIndex = 3
        Me.GroupPanelHeatCalc2.TabStop = False
        Me.GroupPanelHeatCalc2.Text = "Computed Heat and Humidity Values     "
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(66, 15)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(128, 23)
        Me.Label52.TabIndex = 105
        Me.Label52.Text = "General Conditions"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuInfoP
        '
        Me.lbuInfoP.Location = New System.Drawing.Point(285, 20)
        Me.lbuInfoP.Name = "lbuInfoP"
        Me.lbuInfoP.Size = New System.Drawing.Size(34, 23)
        Me.lbuInfoP.TabIndex = 103
        Me.lbuInfoP.Text = "Pa"
        Me.lbuInfoP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtInfoP
        '
        Me.txtInfoP.Location = New System.Drawing.Point(245, 20)
        Me.txtInfoP.Name = "txtInfoP"
        Me.txtInfoP.ReadOnly = True
        Me.txtInfoP.Size = New System.Drawing.Size(39, 20)
        Me.txtInfoP.TabIndex = 104
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(196, 70)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(54, 23)
        Me.Label47.TabIndex = 101
        Me.Label47.Text = "Kw"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalPower
        '
        Me.txtTotalPower.Location = New System.Drawing.Point(134, 70)
        Me.txtTotalPower.Name = "txtTotalPower"
        Me.txtTotalPower.ReadOnly = True
        Me.txtTotalPower.Size = New System.Drawing.Size(57, 20)
        Me.txtTotalPower.TabIndex = 102
        '
        'txtMOUT
        '
        Me.txtMOUT.Location = New System.Drawing.Point(134, 44)
        Me.txtMOUT.Name = "txtMOUT"
        Me.txtMOUT.ReadOnly = True
        Me.txtMOUT.Size = New System.Drawing.Size(57, 20)
        Me.txtMOUT.TabIndex = 100
        '
        'txtMIN
        '
        Me.txtMIN.Location = New System.Drawing.Point(134, 19)
        Me.txtMIN.Name = "txtMIN"
        Me.txtMIN.ReadOnly = True
        Me.txtMIN.Size = New System.Drawing.Size(57, 20)
        Me.txtMIN.TabIndex = 99
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(189, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(61, 23)
        Me.Label35.TabIndex = 98
        Me.Label35.Text = "Kg / Sec"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(272, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(56, 23)
        Me.Label46.TabIndex = 95
        Me.Label46.Text = "Kw"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuSL
        '
        Me.lbuSL.Location = New System.Drawing.Point(213, 37)
        Me.lbuSL.Name = "lbuSL"
        Me.lbuSL.Size = New System.Drawing.Size(65, 30)
        Me.lbuSL.TabIndex = 96
        Me.lbuSL.Text = "Sensible Heat"
        Me.lbuSL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuSS
        '
        Me.lbuSS.Location = New System.Drawing.Point(69, 35)
        Me.lbuSS.Name = "lbuSS"
        Me.lbuSS.Size = New System.Drawing.Size(65, 30)
        Me.lbuSS.TabIndex = 97
        Me.lbuSS.Text = "Sensible Heat"
        Me.lbuSS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HDBIn
        '
        Me.HDBIn.Location = New System.Drawing.Point(16, 43)
        Me.HDBIn.Name = "HDBIn"
        Me.HDBIn.Size = New System.Drawing.Size(54, 20)
        Me.HDBIn.TabIndex = 87
        '
        'HWBIn
        '
        Me.HWBIn.Location = New System.Drawing.Point(16, 69)
        Me.HWBIn.Name = "HWBIn"
        Me.HWBIn.Size = New System.Drawing.Size(54, 20)
        Me.HWBIn.TabIndex = 86
        '
        'lbuTemp2
        '
        Me.lbuTemp2.Location = New System.Drawing.Point(3, 35)
        Me.lbuTemp2.Name = "lbuTemp2"
        Me.lbuTemp2.Size = New System.Drawing.Size(64, 29)
        Me.lbuTemp2.TabIndex = 91
        Me.lbuTemp2.Text = "Input Dry Bulb"
        Me.lbuTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuTemp3
        '
        Me.lbuTemp3.Location = New System.Drawing.Point(4, 64)
        Me.lbuTemp3.Name = "lbuTemp3"
        Me.lbuTemp3.Size = New System.Drawing.Size(64, 29)
        Me.lbuTemp3.TabIndex = 90
        Me.lbuTemp3.Text = "Input Wet Bulb"
        Me.lbuTemp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuELEV1
        '
        Me.lbuELEV1.Location = New System.Drawing.Point(187, 20)
        Me.lbuELEV1.Name = "lbuELEV1"
        Me.lbuELEV1.Size = New System.Drawing.Size(12, 20)
        Me.lbuELEV1.TabIndex = 88
        Me.lbuELEV1.Text = "Z"
        Me.lbuELEV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HZ1
        '
        Me.HZ1.Location = New System.Drawing.Point(204, 20)
        Me.HZ1.Name = "HZ1"
        Me.HZ1.Size = New System.Drawing.Size(39, 20)
        Me.HZ1.TabIndex = 89
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(273, 43)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(64, 23)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "W /Org Cel"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuTemp1
        '
        Me.lbuTemp1.Location = New System.Drawing.Point(16, 18)
        Me.lbuTemp1.Name = "lbuTemp1"
        Me.lbuTemp1.Size = New System.Drawing.Size(53, 22)
        Me.lbuTemp1.TabIndex = 84
        Me.lbuTemp1.Text = "Input"
        Me.lbuTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuTemp4
        '
        Me.lbuTemp4.Location = New System.Drawing.Point(245, 20)
        Me.lbuTemp4.Name = "lbuTemp4"
        Me.lbuTemp4.Size = New System.Drawing.Size(78, 25)
        Me.lbuTemp4.TabIndex = 85
        Me.lbuTemp4.Text = "Kw / Org Cel"
        Me.lbuTemp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HRHIn
        '
        Me.HRHIn.Location = New System.Drawing.Point(88, 125)
        Me.HRHIn.Name = "HRHIn"
        Me.HRHIn.Size = New System.Drawing.Size(80, 20)
        Me.HRHIn.TabIndex = 51
        Me.HRHIn.Visible = False
        '
        'HSLOut
        '
        Me.HSLOut.Location = New System.Drawing.Point(88, 238)
        Me.HSLOut.Name = "HSLOut"
        Me.HSLOut.Size = New System.Drawing.Size(80, 20)
        Me.HSLOut.TabIndex = 46
        Me.HSLOut.Visible = False
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(189, 100)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 23)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "% RH"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HSSOut
        '
        Me.HSSOut.Location = New System.Drawing.Point(88, 212)
        Me.HSSOut.Name = "HSSOut"
        Me.HSSOut.Size = New System.Drawing.Size(80, 20)
        Me.HSSOut.TabIndex = 41
        Me.HSSOut.Visible = False
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(189, 76)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 23)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = "Deg C"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HRHOut
        '
        Me.HRHOut.Location = New System.Drawing.Point(134, 99)
        Me.HRHOut.Name = "HRHOut"
        Me.HRHOut.ReadOnly = True
        Me.HRHOut.Size = New System.Drawing.Size(57, 20)
        Me.HRHOut.TabIndex = 47
        '
        'HWBOut
        '
        Me.HWBOut.Location = New System.Drawing.Point(134, 74)
        Me.HWBOut.Name = "HWBOut"
        Me.HWBOut.ReadOnly = True
        Me.HWBOut.Size = New System.Drawing.Size(57, 20)
        Me.HWBOut.TabIndex = 46
        '
        'HDBOut
        '
        Me.HDBOut.Location = New System.Drawing.Point(134, 48)
        Me.HDBOut.Name = "HDBOut"
        Me.HDBOut.ReadOnly = True
        Me.HDBOut.Size = New System.Drawing.Size(57, 20)
        Me.HDBOut.TabIndex = 45
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(4, 150)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(64, 30)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "Contaminant"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuInfoQ
        '
        Me.lbuInfoQ.Location = New System.Drawing.Point(189, 52)
        Me.lbuInfoQ.Name = "lbuInfoQ"
        Me.lbuInfoQ.Size = New System.Drawing.Size(97, 23)
        Me.lbuInfoQ.TabIndex = 2
        Me.lbuInfoQ.Text = "M2 Depth Kg/Sec"
        Me.lbuInfoQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtInfoQ
        '
        Me.txtInfoQ.Location = New System.Drawing.Point(134, 152)
        Me.txtInfoQ.Name = "txtInfoQ"
        Me.txtInfoQ.ReadOnly = True
        Me.txtInfoQ.Size = New System.Drawing.Size(108, 20)
        Me.txtInfoQ.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(34, 163)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 19)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = " Depth"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(34, 176)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 19)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = " Particle"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbuAirChange
        '
        Me.lbuAirChange.Location = New System.Drawing.Point(5, 130)
        Me.lbuAirChange.Name = "lbuAirChange"
        Me.lbuAirChange.Size = New System.Drawing.Size(70, 17)
        Me.lbuAirChange.TabIndex = 6
        Me.lbuAirChange.Text = "Air Change"
        Me.lbuAirChange.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtInfoAirChange
        '
        Me.txtInfoAirChange.Location = New System.Drawing.Point(134, 127)
        Me.txtInfoAirChange.Name = "txtInfoAirChange"
        Me.txtInfoAirChange.ReadOnly = True
        Me.txtInfoAirChange.Size = New System.Drawing.Size(108, 20)
        Me.txtInfoAirChange.TabIndex = 5
        '
        'GroupName
        '
        Me.GroupName.Controls.Add(Me.txtName)
        Me.GroupName.Controls.Add(Me.LblName)
        Me.GroupName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupName.Location = New System.Drawing.Point(224, 63)
        Me.GroupName.Name = "GroupName"
        Me.GroupName.Size = New System.Drawing.Size(164, 113)
        Me.GroupName.TabIndex = 4
        Me.GroupName.TabStop = False
        Me.GroupName.Text = "Name         "
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(5, 17)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(150, 20)
        Me.txtName.TabIndex = 1
        '
        'LblName
        '
        Me.LblName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LblName.Location = New System.Drawing.Point(3, 41)
        Me.LblName.Name = "LblName"
        Me.LblName.Size = New System.Drawing.Size(100, 19)
        Me.LblName.TabIndex = 0
        Me.LblName.Text = "Name"
        '
        'InfoTab2
        '
        Me.InfoTab2.Controls.Add(Me.roomInfoEditControl)
        Me.InfoTab2.Location = New System.Drawing.Point(4, 29)
        Me.InfoTab2.Name = "InfoTab2"
        Me.InfoTab2.Padding = New System.Windows.Forms.Padding(3)
        Me.InfoTab2.Size = New System.Drawing.Size(1119, 908)
        Me.InfoTab2.TabIndex = 7
        Me.InfoTab2.Text = "Room Info"
        Me.InfoTab2.UseVisualStyleBackColor = True
        '
        'roomInfoEditControl
        '
        Me.roomInfoEditControl.Location = New System.Drawing.Point(0, 0)
        Me.roomInfoEditControl.Name = "roomInfoEditControl"
        Me.roomInfoEditControl.Size = New System.Drawing.Size(918, 769)
        Me.roomInfoEditControl.TabIndex = 3
        '
        'HeatTab2
        '
        Me.HeatTab2.Controls.Add(Me.roomHeatEditControl)
        Me.HeatTab2.Location = New System.Drawing.Point(4, 29)
        Me.HeatTab2.Name = "HeatTab2"
        Me.HeatTab2.Size = New System.Drawing.Size(1119, 908)
        Me.HeatTab2.TabIndex = 6
        Me.HeatTab2.Text = "Room Heat/Contaminant"
        Me.HeatTab2.UseVisualStyleBackColor = True
        '
        'roomHeatEditControl
        '
        Me.roomHeatEditControl.Location = New System.Drawing.Point(0, 0)
        Me.roomHeatEditControl.Name = "roomHeatEditControl"
        Me.roomHeatEditControl.Size = New System.Drawing.Size(960, 819)
        Me.roomHeatEditControl.TabIndex = 0
        '
        'dlgEditRoom
        '
        Me.ClientSize = New System.Drawing.Size(1127, 941)
        Me.Controls.Add(Me.TabControl)
        Me.Icon = Global.VentsimUI.My.Resources.Resources.Ventsim_Icon1
        Me.Name = "dlgEditRoom"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TabControl.ResumeLayout(False)
        Me.DesignTab.ResumeLayout(False)
        Me.OffsetGroup.ResumeLayout(False)
        Me.OffsetGroup.PerformLayout()
        CType(Me.RoomBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayersGroup.ResumeLayout(False)
        CType(Me.st24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SolidGroup.ResumeLayout(False)
        Me.SolidGroup.PerformLayout()
        CType(Me.PointsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PeopleHeatSourceGroup.ResumeLayout(False)
        CType(Me.nmNumberOfPeople, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeatSourceGroup.ResumeLayout(False)
        Me.HeatSourceGroup.PerformLayout()
        CType(Me.chkHeatPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContaminantTab.ResumeLayout(False)
        Me.ContaminantTab.PerformLayout()
        CType(Me.chkContaminantPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContaminantSourceGroup.ResumeLayout(False)
        Me.ContaminantSourceGroup.PerformLayout()
        Me.GroupHotCold.ResumeLayout(False)
        Me.GroupHotCold.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.DataGridGas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.FireTab.ResumeLayout(False)
        Me.GrpFire.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.pictVentFireOnOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupDataBox.ResumeLayout(False)
        Me.FixHeatGroup.ResumeLayout(False)
        Me.FixHeatGroup.PerformLayout()
        Me.GroupSmoke.ResumeLayout(False)
        Me.GroupSmoke.PerformLayout()
        Me.InfoTab.ResumeLayout(False)
        Me.GroupPanelHeatCalc2.ResumeLayout(False)
        Me.GroupPanelHeatCalc2.PerformLayout()
        Me.GroupName.ResumeLayout(False)
        Me.GroupName.PerformLayout()
        Me.InfoTab2.ResumeLayout(False)
        Me.HeatTab2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents DesignTab As System.Windows.Forms.TabPage
    Friend WithEvents HeatTab As System.Windows.Forms.TabPage
    Friend WithEvents OffsetGroup As System.Windows.Forms.GroupBox
    Friend WithEvents lbuZ As System.Windows.Forms.Label
    Friend WithEvents lbuY As System.Windows.Forms.Label
    Friend WithEvents lbuX As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RoomBox As System.Windows.Forms.PictureBox
    Friend WithEvents LayersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AirTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents st24 As System.Windows.Forms.PictureBox
    Friend WithEvents st23 As System.Windows.Forms.PictureBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents st22 As System.Windows.Forms.PictureBox
    Friend WithEvents st21 As System.Windows.Forms.PictureBox
    Friend WithEvents st20 As System.Windows.Forms.PictureBox
    Friend WithEvents st19 As System.Windows.Forms.PictureBox
    Friend WithEvents st18 As System.Windows.Forms.PictureBox
    Friend WithEvents st17 As System.Windows.Forms.PictureBox
    Friend WithEvents st16 As System.Windows.Forms.PictureBox
    Friend WithEvents st15 As System.Windows.Forms.PictureBox
    Friend WithEvents st14 As System.Windows.Forms.PictureBox
    Friend WithEvents st13 As System.Windows.Forms.PictureBox
    Friend WithEvents st12 As System.Windows.Forms.PictureBox
    Friend WithEvents st11 As System.Windows.Forms.PictureBox
    Friend WithEvents st10 As System.Windows.Forms.PictureBox
    Friend WithEvents st9 As System.Windows.Forms.PictureBox
    Friend WithEvents st8 As System.Windows.Forms.PictureBox
    Friend WithEvents st7 As System.Windows.Forms.PictureBox
    Friend WithEvents st6 As System.Windows.Forms.PictureBox
    Friend WithEvents st5 As System.Windows.Forms.PictureBox
    Friend WithEvents st4 As System.Windows.Forms.PictureBox
    Friend WithEvents st3 As System.Windows.Forms.PictureBox
    Friend WithEvents st2 As System.Windows.Forms.PictureBox
    Friend WithEvents st1 As System.Windows.Forms.PictureBox
    Friend WithEvents SecondaryLayerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PrimaryLayerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CancButton As System.Windows.Forms.Button
    Friend WithEvents AccButton As System.Windows.Forms.Button

    Friend WithEvents SolidGroup As System.Windows.Forms.GroupBox
    Friend WithEvents lbuVolume As System.Windows.Forms.Label
    Friend WithEvents lbuHeight As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PointsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents X As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Y As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumeText As System.Windows.Forms.TextBox
    Friend WithEvents PeopleHeatSourceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents nmNumberOfPeople As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents HeatSourceGroup As System.Windows.Forms.GroupBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents SensibleHeatSource As System.Windows.Forms.TextBox
    Public WithEvents lbuSensibleHeat As System.Windows.Forms.Label
    Public WithEvents MoistureSource As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents lbuMoisture As System.Windows.Forms.Label
    Public WithEvents LatentHeatSource As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents lbuLatentHeat As System.Windows.Forms.Label
    Friend WithEvents cmbRoomActivity As ComboBoxSeperator
    Public WithEvents MetabolicRateSensible As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lbuMetaRateS As System.Windows.Forms.Label
    Friend WithEvents chkHeatPicture As System.Windows.Forms.PictureBox
    Friend WithEvents chkHeatActive As System.Windows.Forms.CheckBox
    Friend WithEvents ContaminantTab As System.Windows.Forms.TabPage
    Friend WithEvents chkContaminantPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ContaminantSourceGroup As System.Windows.Forms.GroupBox
    Public WithEvents txtDustDensity As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents lbuDustDensity As System.Windows.Forms.Label
    Public WithEvents txtContaminantSource As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents chkContaminantActive As System.Windows.Forms.CheckBox
    Friend WithEvents cmdRoomActivity As HyperLinkStyleLabel
    Friend WithEvents cmdAirType As HyperLinkStyleLabel
    Friend WithEvents cmdPrimaryLayer As HyperLinkStyleLabel
    Friend WithEvents cmdSecondaryLayer As HyperLinkStyleLabel
    Friend WithEvents GroupHotCold As System.Windows.Forms.GroupBox
    Friend WithEvents CmdHeat2 As HyperLinkStyleLabel
    Friend WithEvents cmbHeatPreset As ComboBoxSeperator
    Public WithEvents MetabolicRateLatent As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lbuMetaRateL As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridGas As System.Windows.Forms.DataGridView
    Friend WithEvents clnGasName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnGasValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnGasUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnGasFixed As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmdGas2 As HyperLinkStyleLabel
    Friend WithEvents CalcGasMake As System.Windows.Forms.Button
    Friend WithEvents chkGasActive As System.Windows.Forms.CheckBox
    Friend WithEvents cmbGas As ComboBoxSeperator
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents lbuSeconds4 As System.Windows.Forms.Label
    Public WithEvents lbuSeconds5 As System.Windows.Forms.Label
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents lblReleaseDelay As System.Windows.Forms.Label
    Friend WithEvents RBSteady As System.Windows.Forms.RadioButton
    Friend WithEvents RBSmokeLogDecay As System.Windows.Forms.RadioButton
    Public WithEvents txtReleaseDelay As System.Windows.Forms.TextBox
    Friend WithEvents RBSmokeLinearDecay As System.Windows.Forms.RadioButton
    Friend WithEvents RBSmokeTime As System.Windows.Forms.RadioButton
    Public WithEvents txtReleaseTime As System.Windows.Forms.TextBox
    Friend WithEvents FireTab As System.Windows.Forms.TabPage
    Friend WithEvents chkDynamicMonitor As System.Windows.Forms.CheckBox
    Friend WithEvents GrpFire As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents EventList As System.Windows.Forms.ListBox
    Friend WithEvents btnAddEvent As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDeleteVentfire As System.Windows.Forms.Button
    Friend WithEvents cmbFireEvent As ComboBoxSeperator
    Friend WithEvents btnEditPresetVentfire As System.Windows.Forms.Button
    Friend WithEvents btnGraphItem As System.Windows.Forms.Button
    Friend WithEvents pictVentFireOnOff As System.Windows.Forms.PictureBox
    Friend WithEvents chkFireEvent As System.Windows.Forms.CheckBox
    Friend WithEvents GroupDataBox As System.Windows.Forms.GroupBox
    Friend WithEvents cmbExtendedData As ComboBoxSeperator
    Friend WithEvents btnEditFavorites As System.Windows.Forms.Button
    Friend WithEvents btnDeleteExtended As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents HeightInput As System.Windows.Forms.TextBox
    Public WithEvents OffsetZInput As System.Windows.Forms.TextBox
    Public WithEvents OffsetYInput As System.Windows.Forms.TextBox
    Public WithEvents OffsetXInput As System.Windows.Forms.TextBox
    Friend WithEvents FixHeatGroup As System.Windows.Forms.GroupBox
    Public WithEvents txtFixedRH As System.Windows.Forms.TextBox
    Public WithEvents txtFixedDB As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents lbuFixRH As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents lbuFixT As System.Windows.Forms.Label
    Friend WithEvents btnRemoveHeat As System.Windows.Forms.Button
    Friend WithEvents btnClearHeatFixes As System.Windows.Forms.Button
    Friend WithEvents btnRemovePeople As System.Windows.Forms.Button
    Friend WithEvents btnClearContaminants As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupSmoke As System.Windows.Forms.GroupBox
    Public WithEvents chkReportFresh As System.Windows.Forms.CheckBox
    Public WithEvents chkReportSmoke As System.Windows.Forms.CheckBox
    Friend WithEvents txtIndexMain As System.Windows.Forms.TextBox
    Friend WithEvents InfoTab As System.Windows.Forms.TabPage
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents GroupPanelHeatCalc2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lbuInfoP As System.Windows.Forms.Label
    Friend WithEvents txtInfoP As System.Windows.Forms.TextBox
    Public WithEvents lbukw As System.Windows.Forms.Label
    Public WithEvents txtTotalPower As System.Windows.Forms.TextBox
    Public WithEvents txtMOUT As System.Windows.Forms.TextBox
    Public WithEvents txtMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents lbuSL As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents lbuSS As System.Windows.Forms.Label
    Public WithEvents HDBIn As System.Windows.Forms.TextBox
    Public WithEvents HWBIn As System.Windows.Forms.TextBox
    Public WithEvents lbuTemp2 As System.Windows.Forms.Label
    Public WithEvents lbuTemp3 As System.Windows.Forms.Label
    Friend WithEvents lbuELEV1 As System.Windows.Forms.Label
    Friend WithEvents HZ1 As System.Windows.Forms.TextBox
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents lbuTemp1 As System.Windows.Forms.Label
    Public WithEvents lbuTemp4 As System.Windows.Forms.Label
    Public WithEvents HRHIn As System.Windows.Forms.TextBox
    Public WithEvents HSLOut As System.Windows.Forms.TextBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents HSSOut As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents HRHOut As System.Windows.Forms.TextBox
    Public WithEvents HWBOut As System.Windows.Forms.TextBox
    Public WithEvents HDBOut As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents lbuInfoQ As System.Windows.Forms.Label
    Friend WithEvents txtInfoQ As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbuAirChange As System.Windows.Forms.Label
    Friend WithEvents txtInfoAirChange As System.Windows.Forms.TextBox
    Friend WithEvents GroupName As System.Windows.Forms.GroupBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents LblName As System.Windows.Forms.Label
    Friend WithEvents InfoTab2 As System.Windows.Forms.TabPage
    Friend WithEvents roomInfoEditControl As VentsimUI.RoomInfoEditControl
    Friend WithEvents HeatTab2 As TabPage
    Friend WithEvents roomHeatEditControl As RoomHeatEditControl

End Class
