<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEditDoor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgEditDoor))
        Me.CancButton = New System.Windows.Forms.Button()
        Me.AccButton = New System.Windows.Forms.Button()
        Me.PositionInput = New System.Windows.Forms.Label()
        Me.PosInput = New System.Windows.Forms.NumericUpDown()
        Me.WidthInput = New System.Windows.Forms.NumericUpDown()
        Me.WidthLabel = New System.Windows.Forms.Label()
        Me.HeightInput = New System.Windows.Forms.NumericUpDown()
        Me.LengthInput = New System.Windows.Forms.NumericUpDown()
        Me.HeightLabel = New System.Windows.Forms.Label()
        Me.LengthLabel = New System.Windows.Forms.Label()
        Me.lbuPosition = New System.Windows.Forms.Label()
        Me.lbuLength = New System.Windows.Forms.Label()
        Me.lbuHeight = New System.Windows.Forms.Label()
        Me.lbuWidth = New System.Windows.Forms.Label()
        Me.LayersGroup = New System.Windows.Forms.GroupBox()
        Me.AirTypeCombo = New System.Windows.Forms.ComboBox()
        Me.AirTypeLabel = New System.Windows.Forms.Label()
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
        Me.PrimaryLayerLabel = New System.Windows.Forms.Label()
        Me.SecondaryLayerLabel = New System.Windows.Forms.Label()
        Me.ResistanceGroup = New System.Windows.Forms.GroupBox()
        Me.DimensionsGroup = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nmOpening = New System.Windows.Forms.NumericUpDown()
        Me.lbuOpening = New System.Windows.Forms.Label()
        Me.DoorTypeCombo = New System.Windows.Forms.ComboBox()
        Me.cmdDoor = New VentsimUI.HyperLinkStyleLabel()
        Me.GrpFire = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.EventList = New System.Windows.Forms.ListBox()
        Me.btnAddEvent = New System.Windows.Forms.Button()
        Me.chkDynamicMonitor = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteVentfire = New System.Windows.Forms.Button()
        Me.cmbFireEvent = New VentsimUI.ComboBoxSeperator()
        Me.btnEditPresetVentfire = New System.Windows.Forms.Button()
        Me.btnGraphItem = New System.Windows.Forms.Button()
        Me.pictVentFireOnOff = New System.Windows.Forms.PictureBox()
        Me.chkFireEvent = New System.Windows.Forms.CheckBox()
        Me.GroupDataBox = New System.Windows.Forms.GroupBox()
        Me.cmbExtendedData = New VentsimUI.ComboBoxSeperator()
        Me.btnEditFavorites = New System.Windows.Forms.Button()
        Me.btnDeleteExtended = New System.Windows.Forms.Button()
        Me.OpenOutwardsCheck = New System.Windows.Forms.CheckBox()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabDesign = New System.Windows.Forms.TabPage()
        Me.TabInfo = New System.Windows.Forms.TabPage()
        Me.GroupPanelHeatCalc2 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lbuInfoQ = New System.Windows.Forms.Label()
        Me.txtInfoQ = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lbuInfoP = New System.Windows.Forms.Label()
        Me.txtInfoP = New System.Windows.Forms.TextBox()
        Me.txtMOUT = New System.Windows.Forms.TextBox()
        Me.txtMIN = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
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
        Me.HRHOut = New System.Windows.Forms.TextBox()
        Me.HWBOut = New System.Windows.Forms.TextBox()
        Me.HDBOut = New System.Windows.Forms.TextBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtIndexMain = New System.Windows.Forms.TextBox()
        CType(Me.PosInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WidthInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeightInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayersGroup.SuspendLayout()
        CType(Me.nmOpening, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictVentFireOnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabDesign.SuspendLayout()
        Me.TabInfo.SuspendLayout()
        Me.GroupPanelHeatCalc2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancButton
        '
        Me.CancButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancButton.Location = New System.Drawing.Point(14, 543)
        Me.CancButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CancButton.Name = "CancButton"
        Me.CancButton.Size = New System.Drawing.Size(160, 34)
        Me.CancButton.TabIndex = 0
        Me.CancButton.Text = "Cancel"
        Me.CancButton.UseVisualStyleBackColor = True
        '
        'AccButton
        '
        Me.AccButton.Location = New System.Drawing.Point(181, 543)
        Me.AccButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AccButton.Name = "AccButton"
        Me.AccButton.Size = New System.Drawing.Size(160, 34)
        Me.AccButton.TabIndex = 1
        Me.AccButton.Text = "OK"
        Me.AccButton.UseVisualStyleBackColor = True
        '
        'PositionInput
        '
        Me.PositionInput.AutoSize = True
        Me.PositionInput.Location = New System.Drawing.Point(564, 58)
        Me.PositionInput.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PositionInput.Name = "PositionInput"
        Me.PositionInput.Size = New System.Drawing.Size(57, 17)
        Me.PositionInput.TabIndex = 16
        Me.PositionInput.Text = "Position"
        '
        'PosInput
        '
        Me.PosInput.DecimalPlaces = 2
        Me.PosInput.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.PosInput.Location = New System.Drawing.Point(638, 55)
        Me.PosInput.Margin = New System.Windows.Forms.Padding(4)
        Me.PosInput.Maximum = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.PosInput.Minimum = New Decimal(New Integer() {100010, 0, 0, -2147418112})
        Me.PosInput.Name = "PosInput"
        Me.PosInput.Size = New System.Drawing.Size(110, 22)
        Me.PosInput.TabIndex = 17
        Me.PosInput.Tag = "PositionBox"
        '
        'WidthInput
        '
        Me.WidthInput.DecimalPlaces = 2
        Me.WidthInput.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.WidthInput.Location = New System.Drawing.Point(638, 117)
        Me.WidthInput.Margin = New System.Windows.Forms.Padding(4)
        Me.WidthInput.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.WidthInput.Name = "WidthInput"
        Me.WidthInput.Size = New System.Drawing.Size(110, 22)
        Me.WidthInput.TabIndex = 23
        Me.WidthInput.Tag = "DoorWidthBox"
        '
        'WidthLabel
        '
        Me.WidthLabel.AutoSize = True
        Me.WidthLabel.Location = New System.Drawing.Point(564, 120)
        Me.WidthLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WidthLabel.Name = "WidthLabel"
        Me.WidthLabel.Size = New System.Drawing.Size(45, 17)
        Me.WidthLabel.TabIndex = 22
        Me.WidthLabel.Text = "Width"
        '
        'HeightInput
        '
        Me.HeightInput.DecimalPlaces = 2
        Me.HeightInput.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.HeightInput.Location = New System.Drawing.Point(638, 148)
        Me.HeightInput.Margin = New System.Windows.Forms.Padding(4)
        Me.HeightInput.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.HeightInput.Name = "HeightInput"
        Me.HeightInput.Size = New System.Drawing.Size(110, 22)
        Me.HeightInput.TabIndex = 25
        Me.HeightInput.Tag = "DoorHeightBox"
        '
        'LengthInput
        '
        Me.LengthInput.DecimalPlaces = 2
        Me.LengthInput.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.LengthInput.Location = New System.Drawing.Point(638, 86)
        Me.LengthInput.Margin = New System.Windows.Forms.Padding(4)
        Me.LengthInput.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.LengthInput.Name = "LengthInput"
        Me.LengthInput.Size = New System.Drawing.Size(110, 22)
        Me.LengthInput.TabIndex = 21
        Me.LengthInput.Tag = "DoorLengthBox"
        '
        'HeightLabel
        '
        Me.HeightLabel.AutoSize = True
        Me.HeightLabel.Location = New System.Drawing.Point(564, 151)
        Me.HeightLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HeightLabel.Name = "HeightLabel"
        Me.HeightLabel.Size = New System.Drawing.Size(49, 17)
        Me.HeightLabel.TabIndex = 24
        Me.HeightLabel.Text = "Height"
        '
        'LengthLabel
        '
        Me.LengthLabel.AutoSize = True
        Me.LengthLabel.Location = New System.Drawing.Point(564, 89)
        Me.LengthLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LengthLabel.Name = "LengthLabel"
        Me.LengthLabel.Size = New System.Drawing.Size(51, 17)
        Me.LengthLabel.TabIndex = 20
        Me.LengthLabel.Text = "Length"
        '
        'lbuPosition
        '
        Me.lbuPosition.AutoSize = True
        Me.lbuPosition.Location = New System.Drawing.Point(757, 58)
        Me.lbuPosition.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuPosition.Name = "lbuPosition"
        Me.lbuPosition.Size = New System.Drawing.Size(25, 17)
        Me.lbuPosition.TabIndex = 27
        Me.lbuPosition.Text = "(m)"
        '
        'lbuLength
        '
        Me.lbuLength.AutoSize = True
        Me.lbuLength.Location = New System.Drawing.Point(757, 89)
        Me.lbuLength.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuLength.Name = "lbuLength"
        Me.lbuLength.Size = New System.Drawing.Size(25, 17)
        Me.lbuLength.TabIndex = 29
        Me.lbuLength.Text = "(m)"
        '
        'lbuHeight
        '
        Me.lbuHeight.AutoSize = True
        Me.lbuHeight.Location = New System.Drawing.Point(757, 151)
        Me.lbuHeight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuHeight.Name = "lbuHeight"
        Me.lbuHeight.Size = New System.Drawing.Size(25, 17)
        Me.lbuHeight.TabIndex = 30
        Me.lbuHeight.Text = "(m)"
        '
        'lbuWidth
        '
        Me.lbuWidth.AutoSize = True
        Me.lbuWidth.Location = New System.Drawing.Point(757, 120)
        Me.lbuWidth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuWidth.Name = "lbuWidth"
        Me.lbuWidth.Size = New System.Drawing.Size(25, 17)
        Me.lbuWidth.TabIndex = 28
        Me.lbuWidth.Text = "(m)"
        '
        'LayersGroup
        '
        Me.LayersGroup.BackColor = System.Drawing.SystemColors.Control
        Me.LayersGroup.Controls.Add(Me.AirTypeCombo)
        Me.LayersGroup.Controls.Add(Me.AirTypeLabel)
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
        Me.LayersGroup.Controls.Add(Me.SecondaryLayerCombo)
        Me.LayersGroup.Controls.Add(Me.PrimaryLayerCombo)
        Me.LayersGroup.Controls.Add(Me.PrimaryLayerLabel)
        Me.LayersGroup.Controls.Add(Me.SecondaryLayerLabel)
        Me.LayersGroup.Location = New System.Drawing.Point(14, 5)
        Me.LayersGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.LayersGroup.Name = "LayersGroup"
        Me.LayersGroup.Padding = New System.Windows.Forms.Padding(4)
        Me.LayersGroup.Size = New System.Drawing.Size(313, 322)
        Me.LayersGroup.TabIndex = 31
        Me.LayersGroup.TabStop = False
        Me.LayersGroup.Text = "Greendepth Layers"
        '
        'AirTypeCombo
        '
        Me.AirTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AirTypeCombo.Location = New System.Drawing.Point(16, 252)
        Me.AirTypeCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.AirTypeCombo.Name = "AirTypeCombo"
        Me.AirTypeCombo.Size = New System.Drawing.Size(282, 24)
        Me.AirTypeCombo.TabIndex = 4
        '
        'AirTypeLabel
        '
        Me.AirTypeLabel.AutoSize = True
        Me.AirTypeLabel.Location = New System.Drawing.Point(13, 228)
        Me.AirTypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AirTypeLabel.Name = "AirTypeLabel"
        Me.AirTypeLabel.Size = New System.Drawing.Size(63, 17)
        Me.AirTypeLabel.TabIndex = 3
        Me.AirTypeLabel.Text = "Air Type"
        '
        'st24
        '
        Me.st24.Image = Global.VentsimUI.My.Resources.Resources.color_skin_24
        Me.st24.Location = New System.Drawing.Point(282, 129)
        Me.st24.Margin = New System.Windows.Forms.Padding(4)
        Me.st24.Name = "st24"
        Me.st24.Size = New System.Drawing.Size(16, 16)
        Me.st24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st24.TabIndex = 24
        Me.st24.TabStop = False
        Me.st24.Tag = "24"
        '
        'st23
        '
        Me.st23.Image = Global.VentsimUI.My.Resources.Resources.color_skin_23
        Me.st23.Location = New System.Drawing.Point(257, 129)
        Me.st23.Margin = New System.Windows.Forms.Padding(4)
        Me.st23.Name = "st23"
        Me.st23.Size = New System.Drawing.Size(16, 16)
        Me.st23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st23.TabIndex = 23
        Me.st23.TabStop = False
        Me.st23.Tag = "23"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(47, 131)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 17)
        Me.Label10.TabIndex = 26
        Me.Label10.Tag = "10"
        Me.Label10.Text = "Secondary"
        '
        'st22
        '
        Me.st22.Image = Global.VentsimUI.My.Resources.Resources.color_skin_22
        Me.st22.Location = New System.Drawing.Point(232, 129)
        Me.st22.Margin = New System.Windows.Forms.Padding(4)
        Me.st22.Name = "st22"
        Me.st22.Size = New System.Drawing.Size(16, 16)
        Me.st22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st22.TabIndex = 22
        Me.st22.TabStop = False
        Me.st22.Tag = "22"
        '
        'st21
        '
        Me.st21.Image = Global.VentsimUI.My.Resources.Resources.color_skin_21
        Me.st21.Location = New System.Drawing.Point(207, 129)
        Me.st21.Margin = New System.Windows.Forms.Padding(4)
        Me.st21.Name = "st21"
        Me.st21.Size = New System.Drawing.Size(16, 16)
        Me.st21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st21.TabIndex = 21
        Me.st21.TabStop = False
        Me.st21.Tag = "21"
        '
        'st20
        '
        Me.st20.Image = Global.VentsimUI.My.Resources.Resources.color_skin_20
        Me.st20.Location = New System.Drawing.Point(282, 104)
        Me.st20.Margin = New System.Windows.Forms.Padding(4)
        Me.st20.Name = "st20"
        Me.st20.Size = New System.Drawing.Size(16, 16)
        Me.st20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st20.TabIndex = 20
        Me.st20.TabStop = False
        Me.st20.Tag = "20"
        '
        'st19
        '
        Me.st19.Image = Global.VentsimUI.My.Resources.Resources.color_skin_19
        Me.st19.Location = New System.Drawing.Point(257, 104)
        Me.st19.Margin = New System.Windows.Forms.Padding(4)
        Me.st19.Name = "st19"
        Me.st19.Size = New System.Drawing.Size(16, 16)
        Me.st19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st19.TabIndex = 19
        Me.st19.TabStop = False
        Me.st19.Tag = "19"
        '
        'st18
        '
        Me.st18.Image = Global.VentsimUI.My.Resources.Resources.color_skin_18
        Me.st18.Location = New System.Drawing.Point(232, 104)
        Me.st18.Margin = New System.Windows.Forms.Padding(4)
        Me.st18.Name = "st18"
        Me.st18.Size = New System.Drawing.Size(16, 16)
        Me.st18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st18.TabIndex = 18
        Me.st18.TabStop = False
        Me.st18.Tag = "18"
        '
        'st17
        '
        Me.st17.Image = Global.VentsimUI.My.Resources.Resources.color_skin_17
        Me.st17.Location = New System.Drawing.Point(207, 104)
        Me.st17.Margin = New System.Windows.Forms.Padding(4)
        Me.st17.Name = "st17"
        Me.st17.Size = New System.Drawing.Size(16, 16)
        Me.st17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st17.TabIndex = 17
        Me.st17.TabStop = False
        Me.st17.Tag = "17"
        '
        'st16
        '
        Me.st16.Image = Global.VentsimUI.My.Resources.Resources.color_skin_16
        Me.st16.Location = New System.Drawing.Point(282, 79)
        Me.st16.Margin = New System.Windows.Forms.Padding(4)
        Me.st16.Name = "st16"
        Me.st16.Size = New System.Drawing.Size(16, 16)
        Me.st16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st16.TabIndex = 16
        Me.st16.TabStop = False
        Me.st16.Tag = "16"
        '
        'st15
        '
        Me.st15.Image = Global.VentsimUI.My.Resources.Resources.color_skin_15
        Me.st15.Location = New System.Drawing.Point(257, 79)
        Me.st15.Margin = New System.Windows.Forms.Padding(4)
        Me.st15.Name = "st15"
        Me.st15.Size = New System.Drawing.Size(16, 16)
        Me.st15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st15.TabIndex = 15
        Me.st15.TabStop = False
        Me.st15.Tag = "15"
        '
        'st14
        '
        Me.st14.Image = Global.VentsimUI.My.Resources.Resources.color_skin_14
        Me.st14.Location = New System.Drawing.Point(232, 79)
        Me.st14.Margin = New System.Windows.Forms.Padding(4)
        Me.st14.Name = "st14"
        Me.st14.Size = New System.Drawing.Size(16, 16)
        Me.st14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st14.TabIndex = 14
        Me.st14.TabStop = False
        Me.st14.Tag = "14"
        '
        'st13
        '
        Me.st13.Image = Global.VentsimUI.My.Resources.Resources.color_skin_13
        Me.st13.Location = New System.Drawing.Point(207, 79)
        Me.st13.Margin = New System.Windows.Forms.Padding(4)
        Me.st13.Name = "st13"
        Me.st13.Size = New System.Drawing.Size(16, 16)
        Me.st13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st13.TabIndex = 13
        Me.st13.TabStop = False
        Me.st13.Tag = "13"
        '
        'st12
        '
        Me.st12.Image = Global.VentsimUI.My.Resources.Resources.color_skin_12
        Me.st12.Location = New System.Drawing.Point(282, 54)
        Me.st12.Margin = New System.Windows.Forms.Padding(4)
        Me.st12.Name = "st12"
        Me.st12.Size = New System.Drawing.Size(16, 16)
        Me.st12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st12.TabIndex = 12
        Me.st12.TabStop = False
        Me.st12.Tag = "12"
        '
        'st11
        '
        Me.st11.Image = Global.VentsimUI.My.Resources.Resources.color_skin_11
        Me.st11.Location = New System.Drawing.Point(257, 54)
        Me.st11.Margin = New System.Windows.Forms.Padding(4)
        Me.st11.Name = "st11"
        Me.st11.Size = New System.Drawing.Size(16, 16)
        Me.st11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st11.TabIndex = 11
        Me.st11.TabStop = False
        Me.st11.Tag = "11"
        '
        'st10
        '
        Me.st10.Image = Global.VentsimUI.My.Resources.Resources.color_skin_10
        Me.st10.Location = New System.Drawing.Point(232, 54)
        Me.st10.Margin = New System.Windows.Forms.Padding(4)
        Me.st10.Name = "st10"
        Me.st10.Size = New System.Drawing.Size(16, 16)
        Me.st10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st10.TabIndex = 10
        Me.st10.TabStop = False
        Me.st10.Tag = "10"
        '
        'st9
        '
        Me.st9.Image = Global.VentsimUI.My.Resources.Resources.color_skin_9
        Me.st9.Location = New System.Drawing.Point(207, 54)
        Me.st9.Margin = New System.Windows.Forms.Padding(4)
        Me.st9.Name = "st9"
        Me.st9.Size = New System.Drawing.Size(16, 16)
        Me.st9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st9.TabIndex = 9
        Me.st9.TabStop = False
        Me.st9.Tag = "9"
        '
        'st8
        '
        Me.st8.Image = Global.VentsimUI.My.Resources.Resources.color_skin_8
        Me.st8.Location = New System.Drawing.Point(282, 29)
        Me.st8.Margin = New System.Windows.Forms.Padding(4)
        Me.st8.Name = "st8"
        Me.st8.Size = New System.Drawing.Size(16, 16)
        Me.st8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st8.TabIndex = 8
        Me.st8.TabStop = False
        Me.st8.Tag = "8"
        '
        'st7
        '
        Me.st7.Image = Global.VentsimUI.My.Resources.Resources.color_skin_7
        Me.st7.Location = New System.Drawing.Point(257, 29)
        Me.st7.Margin = New System.Windows.Forms.Padding(4)
        Me.st7.Name = "st7"
        Me.st7.Size = New System.Drawing.Size(16, 16)
        Me.st7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st7.TabIndex = 7
        Me.st7.TabStop = False
        Me.st7.Tag = "7"
        '
        'st6
        '
        Me.st6.Image = Global.VentsimUI.My.Resources.Resources.color_skin_6
        Me.st6.Location = New System.Drawing.Point(232, 29)
        Me.st6.Margin = New System.Windows.Forms.Padding(4)
        Me.st6.Name = "st6"
        Me.st6.Size = New System.Drawing.Size(16, 16)
        Me.st6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st6.TabIndex = 6
        Me.st6.TabStop = False
        Me.st6.Tag = "6"
        '
        'st5
        '
        Me.st5.Image = Global.VentsimUI.My.Resources.Resources.color_skin_5
        Me.st5.Location = New System.Drawing.Point(207, 29)
        Me.st5.Margin = New System.Windows.Forms.Padding(4)
        Me.st5.Name = "st5"
        Me.st5.Size = New System.Drawing.Size(16, 16)
        Me.st5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st5.TabIndex = 5
        Me.st5.TabStop = False
        Me.st5.Tag = "5"
        '
        'st4
        '
        Me.st4.Image = Global.VentsimUI.My.Resources.Resources.color_skin_4
        Me.st4.Location = New System.Drawing.Point(282, 4)
        Me.st4.Margin = New System.Windows.Forms.Padding(4)
        Me.st4.Name = "st4"
        Me.st4.Size = New System.Drawing.Size(16, 16)
        Me.st4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st4.TabIndex = 4
        Me.st4.TabStop = False
        Me.st4.Tag = "4"
        '
        'st3
        '
        Me.st3.Image = Global.VentsimUI.My.Resources.Resources.color_skin_3
        Me.st3.Location = New System.Drawing.Point(257, 4)
        Me.st3.Margin = New System.Windows.Forms.Padding(4)
        Me.st3.Name = "st3"
        Me.st3.Size = New System.Drawing.Size(16, 16)
        Me.st3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st3.TabIndex = 3
        Me.st3.TabStop = False
        Me.st3.Tag = "3"
        '
        'st2
        '
        Me.st2.Image = Global.VentsimUI.My.Resources.Resources.color_skin_2
        Me.st2.Location = New System.Drawing.Point(232, 4)
        Me.st2.Margin = New System.Windows.Forms.Padding(4)
        Me.st2.Name = "st2"
        Me.st2.Size = New System.Drawing.Size(16, 16)
        Me.st2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st2.TabIndex = 2
        Me.st2.TabStop = False
        Me.st2.Tag = "2"
        '
        'st1
        '
        Me.st1.Image = Global.VentsimUI.My.Resources.Resources.color_skin_1
        Me.st1.Location = New System.Drawing.Point(207, 4)
        Me.st1.Margin = New System.Windows.Forms.Padding(4)
        Me.st1.Name = "st1"
        Me.st1.Size = New System.Drawing.Size(16, 16)
        Me.st1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.st1.TabIndex = 1
        Me.st1.TabStop = False
        Me.st1.Tag = "1"
        '
        'SecondaryLayerCombo
        '
        Me.SecondaryLayerCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SecondaryLayerCombo.Location = New System.Drawing.Point(16, 188)
        Me.SecondaryLayerCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.SecondaryLayerCombo.Name = "SecondaryLayerCombo"
        Me.SecondaryLayerCombo.Size = New System.Drawing.Size(282, 24)
        Me.SecondaryLayerCombo.TabIndex = 2
        '
        'PrimaryLayerCombo
        '
        Me.PrimaryLayerCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrimaryLayerCombo.Location = New System.Drawing.Point(16, 60)
        Me.PrimaryLayerCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.PrimaryLayerCombo.Name = "PrimaryLayerCombo"
        Me.PrimaryLayerCombo.Size = New System.Drawing.Size(282, 24)
        Me.PrimaryLayerCombo.TabIndex = 0
        '
        'PrimaryLayerLabel
        '
        Me.PrimaryLayerLabel.AutoSize = True
        Me.PrimaryLayerLabel.Location = New System.Drawing.Point(13, 36)
        Me.PrimaryLayerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PrimaryLayerLabel.Name = "PrimaryLayerLabel"
        Me.PrimaryLayerLabel.Size = New System.Drawing.Size(64, 17)
        Me.PrimaryLayerLabel.TabIndex = 0
        Me.PrimaryLayerLabel.Text = "Primary"
        '
        'SecondaryLayerLabel
        '
        Me.SecondaryLayerLabel.AutoSize = True
        Me.SecondaryLayerLabel.Location = New System.Drawing.Point(13, 164)
        Me.SecondaryLayerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SecondaryLayerLabel.Name = "SecondaryLayerLabel"
        Me.SecondaryLayerLabel.Size = New System.Drawing.Size(81, 17)
        Me.SecondaryLayerLabel.TabIndex = 1
        Me.SecondaryLayerLabel.Tag = "10"
        Me.SecondaryLayerLabel.Text = "Secondary"
        '
        'ResistanceGroup
        '
        Me.ResistanceGroup.AccessibleName = ""
        Me.ResistanceGroup.BackColor = System.Drawing.SystemColors.Control
        Me.ResistanceGroup.Location = New System.Drawing.Point(337, 412)
        Me.ResistanceGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.ResistanceGroup.Name = "ResistanceGroup"
        Me.ResistanceGroup.Padding = New System.Windows.Forms.Padding(4)
        Me.ResistanceGroup.Size = New System.Drawing.Size(607, 221)
        Me.ResistanceGroup.TabIndex = 48
        Me.ResistanceGroup.TabStop = False
        '
        'DimensionsGroup
        '
        Me.DimensionsGroup.AccessibleName = ""
        Me.DimensionsGroup.BackColor = System.Drawing.SystemColors.Control
        Me.DimensionsGroup.Location = New System.Drawing.Point(14, 416)
        Me.DimensionsGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.DimensionsGroup.Name = "DimensionsGroup"
        Me.DimensionsGroup.Padding = New System.Windows.Forms.Padding(4)
        Me.DimensionsGroup.Size = New System.Drawing.Size(313, 122)
        Me.DimensionsGroup.TabIndex = 49
        Me.DimensionsGroup.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(564, 180)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 17)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Label Opening"
        '
        'nmOpening
        '
        Me.nmOpening.DecimalPlaces = 2
        Me.nmOpening.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nmOpening.Location = New System.Drawing.Point(638, 176)
        Me.nmOpening.Margin = New System.Windows.Forms.Padding(4)
        Me.nmOpening.Maximum = New Decimal(New Integer() {999999, 0, 0, 65536})
        Me.nmOpening.Name = "nmOpening"
        Me.nmOpening.Size = New System.Drawing.Size(110, 22)
        Me.nmOpening.TabIndex = 49
        Me.nmOpening.Tag = "cmbLabelOpen"
        '
        'lbuOpening
        '
        Me.lbuOpening.AutoSize = True
        Me.lbuOpening.Location = New System.Drawing.Point(757, 180)
        Me.lbuOpening.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuOpening.Name = "lbuOpening"
        Me.lbuOpening.Size = New System.Drawing.Size(25, 17)
        Me.lbuOpening.TabIndex = 50
        Me.lbuOpening.Text = "(m)"
        '
        'DoorTypeCombo
        '
        Me.DoorTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DoorTypeCombo.Location = New System.Drawing.Point(567, 230)
        Me.DoorTypeCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.DoorTypeCombo.Name = "DoorTypeCombo"
        Me.DoorTypeCombo.Size = New System.Drawing.Size(206, 24)
        Me.DoorTypeCombo.TabIndex = 51
        '
        'cmdDoor
        '
        Me.cmdDoor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDoor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cmdDoor.LinkColor = System.Drawing.Color.Blue
        Me.cmdDoor.Location = New System.Drawing.Point(497, 230)
        Me.cmdDoor.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdDoor.Name = "cmdDoor"
        Me.cmdDoor.ShefferPath = Nothing
        Me.cmdDoor.Size = New System.Drawing.Size(62, 18)
        Me.cmdDoor.SurveyName = Nothing
        Me.cmdDoor.TabIndex = 52
        '
        'GrpFire
        '
        Me.GrpFire.BackColor = System.Drawing.SystemColors.Control
        Me.GrpFire.Location = New System.Drawing.Point(337, 5)
        Me.GrpFire.Margin = New System.Windows.Forms.Padding(4)
        Me.GrpFire.Name = "GrpFire"
        Me.GrpFire.Padding = New System.Windows.Forms.Padding(4)
        Me.GrpFire.Size = New System.Drawing.Size(607, 127)
        Me.GrpFire.TabIndex = 69
        Me.GrpFire.TabStop = False
        Me.GrpFire.Text = "Heat/ventilation programming"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox11.Location = New System.Drawing.Point(337, 139)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Size = New System.Drawing.Size(607, 266)
        Me.GroupBox11.TabIndex = 72
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Time Events"
        '
        'EventList
        '
        Me.EventList.FormattingEnabled = True
        Me.EventList.HorizontalScrollbar = True
        Me.EventList.ItemHeight = 17
        Me.EventList.Location = New System.Drawing.Point(351, 162)
        Me.EventList.Margin = New System.Windows.Forms.Padding(4)
        Me.EventList.Name = "EventList"
        Me.EventList.Size = New System.Drawing.Size(577, 225)
        Me.EventList.TabIndex = 3
        '
        'btnAddEvent
        '
        Me.btnAddEvent.Location = New System.Drawing.Point(351, 24)
        Me.btnAddEvent.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAddEvent.Name = "btnAddEvent"
        Me.btnAddEvent.Size = New System.Drawing.Size(361, 28)
        Me.btnAddEvent.TabIndex = 2
        Me.btnAddEvent.Text = "Add New Event"
        Me.btnAddEvent.UseVisualStyleBackColor = True
        '
        'chkDynamicMonitor
        '
        Me.chkDynamicMonitor.AutoSize = True
        Me.chkDynamicMonitor.Location = New System.Drawing.Point(351, 70)
        Me.chkDynamicMonitor.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDynamicMonitor.Name = "chkDynamicMonitor"
        Me.chkDynamicMonitor.Size = New System.Drawing.Size(202, 21)
        Me.chkDynamicMonitor.TabIndex = 1
        Me.chkDynamicMonitor.Text = "Enable dynamic monitoring"
        Me.chkDynamicMonitor.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox10.Location = New System.Drawing.Point(337, 5)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(607, 347)
        Me.GroupBox10.TabIndex = 70
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Dynamic Ventilation Control"
        '
        'btnDeleteVentfire
        '
        Me.btnDeleteVentfire.Location = New System.Drawing.Point(351, 137)
        Me.btnDeleteVentfire.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDeleteVentfire.Name = "btnDeleteVentfire"
        Me.btnDeleteVentfire.Size = New System.Drawing.Size(125, 28)
        Me.btnDeleteVentfire.TabIndex = 6
        Me.btnDeleteVentfire.Text = "Delete Event"
        '
        'cmbFireEvent
        '
        Me.cmbFireEvent.Location = New System.Drawing.Point(351, 243)
        Me.cmbFireEvent.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFireEvent.Name = "cmbFireEvent"
        Me.cmbFireEvent.Size = New System.Drawing.Size(235, 24)
        Me.cmbFireEvent.TabIndex = 4
        Me.cmbFireEvent.Type = VentsimUI.ComboBoxSeperator.AddItem.SeperateFan
        '
        'btnEditPresetVentfire
        '
        Me.btnEditPresetVentfire.Location = New System.Drawing.Point(351, 97)
        Me.btnEditPresetVentfire.Margin = New System.Windows.Forms.Padding(4)
        Me.btnEditPresetVentfire.Name = "btnEditPresetVentfire"
        Me.btnEditPresetVentfire.Size = New System.Drawing.Size(124, 28)
        Me.btnEditPresetVentfire.TabIndex = 5
        Me.btnEditPresetVentfire.Text = "Edit Preset"
        '
        'btnGraphItem
        '
        Me.btnGraphItem.Location = New System.Drawing.Point(484, 97)
        Me.btnGraphItem.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGraphItem.Name = "btnGraphItem"
        Me.btnGraphItem.Size = New System.Drawing.Size(228, 28)
        Me.btnGraphItem.TabIndex = 7
        Me.btnGraphItem.Text = "Show Extended Graphs"
        '
        'pictVentFireOnOff
        '
        Me.pictVentFireOnOff.Image = Global.VentsimUI.My.Resources.Resources.CircleSlash
        Me.pictVentFireOnOff.Location = New System.Drawing.Point(484, 137)
        Me.pictVentFireOnOff.Margin = New System.Windows.Forms.Padding(4)
        Me.pictVentFireOnOff.Name = "pictVentFireOnOff"
        Me.pictVentFireOnOff.Size = New System.Drawing.Size(85, 28)
        Me.pictVentFireOnOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictVentFireOnOff.TabIndex = 3
        Me.pictVentFireOnOff.TabStop = False
        '
        'chkFireEvent
        '
        Me.chkFireEvent.AutoSize = True
        Me.chkFireEvent.Location = New System.Drawing.Point(351, 27)
        Me.chkFireEvent.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFireEvent.Name = "chkFireEvent"
        Me.chkFireEvent.Size = New System.Drawing.Size(245, 21)
        Me.chkFireEvent.TabIndex = 0
        Me.chkFireEvent.Text = "Enable dynamic ventilation control"
        Me.chkFireEvent.UseVisualStyleBackColor = True
        '
        'GroupDataBox
        '
        Me.GroupDataBox.BackColor = System.Drawing.SystemColors.Control
        Me.GroupDataBox.Location = New System.Drawing.Point(337, 349)
        Me.GroupDataBox.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupDataBox.Name = "GroupDataBox"
        Me.GroupDataBox.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupDataBox.Size = New System.Drawing.Size(607, 55)
        Me.GroupDataBox.TabIndex = 71
        Me.GroupDataBox.TabStop = False
        Me.GroupDataBox.Text = "Extended Data"
        '
        'cmbExtendedData
        '
        Me.cmbExtendedData.Location = New System.Drawing.Point(351, 373)
        Me.cmbExtendedData.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbExtendedData.Name = "cmbExtendedData"
        Me.cmbExtendedData.Size = New System.Drawing.Size(339, 24)
        Me.cmbExtendedData.TabIndex = 8
        Me.cmbExtendedData.Type = VentsimUI.ComboBoxSeperator.AddItem.SeperateFan
        '
        'btnEditFavorites
        '
        Me.btnEditFavorites.Location = New System.Drawing.Point(704, 368)
        Me.btnEditFavorites.Margin = New System.Windows.Forms.Padding(4)
        Me.btnEditFavorites.Name = "btnEditFavorites"
        Me.btnEditFavorites.Size = New System.Drawing.Size(136, 28)
        Me.btnEditFavorites.TabIndex = 9
        Me.btnEditFavorites.Text = "Edit Favorites"
        '
        'btnDeleteExtended
        '
        Me.btnDeleteExtended.Location = New System.Drawing.Point(704, 399)
        Me.btnDeleteExtended.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDeleteExtended.Name = "btnDeleteExtended"
        Me.btnDeleteExtended.Size = New System.Drawing.Size(136, 25)
        Me.btnDeleteExtended.TabIndex = 10
        Me.btnDeleteExtended.Text = "Remove Data"
        '
        'OpenOutwardsCheck
        '
        Me.OpenOutwardsCheck.AutoSize = True
        Me.OpenOutwardsCheck.Location = New System.Drawing.Point(567, 203)
        Me.OpenOutwardsCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.OpenOutwardsCheck.Name = "OpenOutwardsCheck"
        Me.OpenOutwardsCheck.Size = New System.Drawing.Size(280, 21)
        Me.OpenOutwardsCheck.TabIndex = 73
        Me.OpenOutwardsCheck.Text = "Allow the door to open outwards (towards n)"
        Me.OpenOutwardsCheck.UseVisualStyleBackColor = True
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabDesign)
        Me.TabControl.Controls.Add(Me.TabInfo)
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(965, 517)
        Me.TabControl.TabIndex = 76
        '
        'TabDesign
        '
        Me.TabDesign.Controls.Add(Me.OpenOutwardsCheck)
        Me.TabDesign.Controls.Add(Me.btnDeleteExtended)
        Me.TabDesign.Controls.Add(Me.btnEditFavorites)
        Me.TabDesign.Controls.Add(Me.cmbExtendedData)
        Me.TabDesign.Controls.Add(Me.GroupDataBox)
        Me.TabDesign.Controls.Add(Me.chkFireEvent)
        Me.TabDesign.Controls.Add(Me.pictVentFireOnOff)
        Me.TabDesign.Controls.Add(Me.btnGraphItem)
        Me.TabDesign.Controls.Add(Me.btnEditPresetVentfire)
        Me.TabDesign.Controls.Add(Me.cmbFireEvent)
        Me.TabDesign.Controls.Add(Me.btnDeleteVentfire)
        Me.TabDesign.Controls.Add(Me.GroupBox10)
        Me.TabDesign.Controls.Add(Me.chkDynamicMonitor)
        Me.TabDesign.Controls.Add(Me.btnAddEvent)
        Me.TabDesign.Controls.Add(Me.EventList)
        Me.TabDesign.Controls.Add(Me.GroupBox11)
        Me.TabDesign.Controls.Add(Me.GrpFire)
        Me.TabDesign.Controls.Add(Me.DoorTypeCombo)
        Me.TabDesign.Controls.Add(Me.cmdDoor)
        Me.TabDesign.Controls.Add(Me.Label1)
        Me.TabDesign.Controls.Add(Me.nmOpening)
        Me.TabDesign.Controls.Add(Me.lbuOpening)
        Me.TabDesign.Controls.Add(Me.DimensionsGroup)
        Me.TabDesign.Controls.Add(Me.ResistanceGroup)
        Me.TabDesign.Controls.Add(Me.LayersGroup)
        Me.TabDesign.Controls.Add(Me.PositionInput)
        Me.TabDesign.Controls.Add(Me.PosInput)
        Me.TabDesign.Controls.Add(Me.WidthInput)
        Me.TabDesign.Controls.Add(Me.WidthLabel)
        Me.TabDesign.Controls.Add(Me.HeightInput)
        Me.TabDesign.Controls.Add(Me.LengthInput)
        Me.TabDesign.Controls.Add(Me.HeightLabel)
        Me.TabDesign.Controls.Add(Me.LengthLabel)
        Me.TabDesign.Controls.Add(Me.lbuPosition)
        Me.TabDesign.Controls.Add(Me.lbuWidth)
        Me.TabDesign.Controls.Add(Me.lbuLength)
        Me.TabDesign.Controls.Add(Me.lbuHeight)
        Me.TabDesign.Location = New System.Drawing.Point(4, 25)
        Me.TabDesign.Margin = New System.Windows.Forms.Padding(4)
        Me.TabDesign.Name = "TabDesign"
        Me.TabDesign.Padding = New System.Windows.Forms.Padding(4)
        Me.TabDesign.Size = New System.Drawing.Size(957, 488)
        Me.TabDesign.TabIndex = 0
        Me.TabDesign.Text = "Design"
        Me.TabDesign.UseVisualStyleBackColor = True
        '
        'TabInfo
        '
        Me.TabInfo.Controls.Add(Me.GroupPanelHeatCalc2)
        Me.TabInfo.Location = New System.Drawing.Point(4, 25)
        Me.TabInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.TabInfo.Name = "TabInfo"
        Me.TabInfo.Padding = New System.Windows.Forms.Padding(4)
        Me.TabInfo.Size = New System.Drawing.Size(957, 488)
        Me.TabInfo.TabIndex = 1
        Me.TabInfo.Text = "Information"
        Me.TabInfo.UseVisualStyleBackColor = True
        '
        'GroupPanelHeatCalc2
        '
        Me.GroupPanelHeatCalc2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label58)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuInfoQ)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtInfoQ)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label52)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.lbuInfoP)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtInfoP)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtMOUT)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.txtMIN)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label35)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label47)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.Label46)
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
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HRHOut)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HWBOut)
        Me.GroupPanelHeatCalc2.Controls.Add(Me.HDBOut)
        Me.GroupPanelHeatCalc2.Location = New System.Drawing.Point(4, 4)
        Me.GroupPanelHeatCalc2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupPanelHeatCalc2.Name = "GroupPanelHeatCalc2"
        Me.GroupPanelHeatCalc2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupPanelHeatCalc2.Size = New System.Drawing.Size(951, 480)
        Me.GroupPanelHeatCalc2.TabIndex = 57
        Me.GroupPanelHeatCalc2.TabStop = False
        Me.GroupPanelHeatCalc2.Text = "Output Results"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(417, 243)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(279, 17)
        Me.Label58.TabIndex = 58
        Me.Label58.Text = "------ Flow at entrance ------> -----Flow at exit------>"
        '
        'lbuInfoQ
        '
        Me.lbuInfoQ.AutoSize = True
        Me.lbuInfoQ.Location = New System.Drawing.Point(852, 273)
        Me.lbuInfoQ.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuInfoQ.Name = "lbuInfoQ"
        Me.lbuInfoQ.Size = New System.Drawing.Size(33, 17)
        Me.lbuInfoQ.TabIndex = 56
        Me.lbuInfoQ.Text = "m-3/s"
        '
        'txtInfoQ
        '
        Me.txtInfoQ.Location = New System.Drawing.Point(418, 266)
        Me.txtInfoQ.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInfoQ.Name = "txtInfoQ"
        Me.txtInfoQ.Size = New System.Drawing.Size(426, 22)
        Me.txtInfoQ.TabIndex = 55
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(399, 273)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 17)
        Me.Label52.TabIndex = 54
        Me.Label52.Text = "Q"
        '
        'lbuInfoP
        '
        Me.lbuInfoP.AutoSize = True
        Me.lbuInfoP.Location = New System.Drawing.Point(852, 216)
        Me.lbuInfoP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuInfoP.Name = "lbuInfoP"
        Me.lbuInfoP.Size = New System.Drawing.Size(38, 17)
        Me.lbuInfoP.TabIndex = 53
        Me.lbuInfoP.Text = "mbar-1"
        '
        'txtInfoP
        '
        Me.txtInfoP.Location = New System.Drawing.Point(418, 210)
        Me.txtInfoP.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInfoP.Name = "txtInfoP"
        Me.txtInfoP.Size = New System.Drawing.Size(426, 22)
        Me.txtInfoP.TabIndex = 52
        '
        'txtMOUT
        '
        Me.txtMOUT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMOUT.Location = New System.Drawing.Point(549, 16)
        Me.txtMOUT.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMOUT.Name = "txtMOUT"
        Me.txtMOUT.Size = New System.Drawing.Size(296, 16)
        Me.txtMOUT.TabIndex = 51
        Me.txtMOUT.TabStop = False
        '
        'txtMIN
        '
        Me.txtMIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMIN.Location = New System.Drawing.Point(378, 16)
        Me.txtMIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMIN.Name = "txtMIN"
        Me.txtMIN.Size = New System.Drawing.Size(196, 16)
        Me.txtMIN.TabIndex = 50
        Me.txtMIN.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(375, 36)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(140, 17)
        Me.Label35.TabIndex = 49
        Me.Label35.Text = "--> Entrance ---> Exit -->"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(481, 91)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(54, 17)
        Me.Label47.TabIndex = 48
        Me.Label47.Text = "----->Out"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(412, 91)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 17)
        Me.Label46.TabIndex = 47
        Me.Label46.Text = "<----In"
        '
        'HDBIn
        '
        Me.HDBIn.Location = New System.Drawing.Point(262, 146)
        Me.HDBIn.Margin = New System.Windows.Forms.Padding(4)
        Me.HDBIn.Name = "HDBIn"
        Me.HDBIn.Size = New System.Drawing.Size(111, 22)
        Me.HDBIn.TabIndex = 38
        '
        'HWBIn
        '
        Me.HWBIn.Location = New System.Drawing.Point(262, 170)
        Me.HWBIn.Margin = New System.Windows.Forms.Padding(4)
        Me.HWBIn.Name = "HWBIn"
        Me.HWBIn.Size = New System.Drawing.Size(111, 22)
        Me.HWBIn.TabIndex = 37
        '
        'lbuTemp2
        '
        Me.lbuTemp2.AutoSize = True
        Me.lbuTemp2.Location = New System.Drawing.Point(373, 149)
        Me.lbuTemp2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuTemp2.Name = "lbuTemp2"
        Me.lbuTemp2.Size = New System.Drawing.Size(39, 17)
        Me.lbuTemp2.TabIndex = 43
        Me.lbuTemp2.Text = "--->Dry"
        '
        'lbuTemp3
        '
        Me.lbuTemp3.AutoSize = True
        Me.lbuTemp3.Location = New System.Drawing.Point(373, 174)
        Me.lbuTemp3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuTemp3.Name = "lbuTemp3"
        Me.lbuTemp3.Size = New System.Drawing.Size(45, 17)
        Me.lbuTemp3.TabIndex = 42
        Me.lbuTemp3.Text = "--->Wet"
        '
        'lbuELEV1
        '
        Me.lbuELEV1.AutoSize = True
        Me.lbuELEV1.Location = New System.Drawing.Point(15, 271)
        Me.lbuELEV1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuELEV1.Name = "lbuELEV1"
        Me.lbuELEV1.Size = New System.Drawing.Size(112, 17)
        Me.lbuELEV1.TabIndex = 41
        Me.lbuELEV1.Text = "Potential Energy"
        '
        'HZ1
        '
        Me.HZ1.Location = New System.Drawing.Point(153, 266)
        Me.HZ1.Margin = New System.Windows.Forms.Padding(4)
        Me.HZ1.Name = "HZ1"
        Me.HZ1.Size = New System.Drawing.Size(111, 22)
        Me.HZ1.TabIndex = 40
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(5, 36)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(110, 17)
        Me.Label42.TabIndex = 39
        Me.Label42.Text = "Enthalpy Inputs"
        '
        'lbuTemp1
        '
        Me.lbuTemp1.AutoSize = True
        Me.lbuTemp1.Location = New System.Drawing.Point(373, 124)
        Me.lbuTemp1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuTemp1.Name = "lbuTemp1"
        Me.lbuTemp1.Size = New System.Drawing.Size(49, 17)
        Me.lbuTemp1.TabIndex = 44
        Me.lbuTemp1.Text = "--->RHum"
        '
        'lbuTemp4
        '
        Me.lbuTemp4.AutoSize = True
        Me.lbuTemp4.Location = New System.Drawing.Point(429, 57)
        Me.lbuTemp4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbuTemp4.Name = "lbuTemp4"
        Me.lbuTemp4.Size = New System.Drawing.Size(45, 17)
        Me.lbuTemp4.TabIndex = 46
        Me.lbuTemp4.Text = " <---Wet"
        '
        'HRHIn
        '
        Me.HRHIn.Location = New System.Drawing.Point(262, 123)
        Me.HRHIn.Margin = New System.Windows.Forms.Padding(4)
        Me.HRHIn.Name = "HRHIn"
        Me.HRHIn.Size = New System.Drawing.Size(111, 22)
        Me.HRHIn.TabIndex = 35
        '
        'HRHOut
        '
        Me.HRHOut.Location = New System.Drawing.Point(637, 123)
        Me.HRHOut.Margin = New System.Windows.Forms.Padding(4)
        Me.HRHOut.Name = "HRHOut"
        Me.HRHOut.Size = New System.Drawing.Size(111, 22)
        Me.HRHOut.TabIndex = 33
        '
        'HWBOut
        '
        Me.HWBOut.Location = New System.Drawing.Point(637, 146)
        Me.HWBOut.Margin = New System.Windows.Forms.Padding(4)
        Me.HWBOut.Name = "HWBOut"
        Me.HWBOut.Size = New System.Drawing.Size(111, 22)
        Me.HWBOut.TabIndex = 34
        '
        'HDBOut
        '
        Me.HDBOut.Location = New System.Drawing.Point(637, 170)
        Me.HDBOut.Margin = New System.Windows.Forms.Padding(4)
        Me.HDBOut.Name = "HDBOut"
        Me.HDBOut.Size = New System.Drawing.Size(111, 22)
        Me.HDBOut.TabIndex = 36
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(-1, -1)
        Me.TreeView1.Margin = New System.Windows.Forms.Padding(4)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(41, 36)
        Me.TreeView1.TabIndex = 133
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(-1, -1)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 17)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "Index"
        '
        'txtIndexMain
        '
        Me.txtIndexMain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIndexMain.Location = New System.Drawing.Point(-1, -1)
        Me.txtIndexMain.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIndexMain.Name = "txtIndexMain"
        Me.txtIndexMain.Size = New System.Drawing.Size(40, 16)
        Me.txtIndexMain.TabIndex = 125
        Me.txtIndexMain.TabStop = False
        '
        'dlgEditDoor
        '
        Me.AcceptButton = Me.AccButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancButton
        Me.ClientSize = New System.Drawing.Size(962, 581)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.AccButton)
        Me.Controls.Add(Me.CancButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "dlgEditDoor"
        Me.Text = "Edit Door - "
        CType(Me.PosInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidthInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeightInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayersGroup.ResumeLayout(False)
        Me.LayersGroup.PerformLayout()
        CType(Me.nmOpening, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictVentFireOnOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabDesign.ResumeLayout(False)
        Me.TabDesign.PerformLayout()
        Me.TabInfo.ResumeLayout(False)
        Me.GroupPanelHeatCalc2.ResumeLayout(False)
        Me.GroupPanelHeatCalc2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancButton As System.Windows.Forms.Button
    Friend WithEvents AccButton As System.Windows.Forms.Button
    Friend WithEvents PositionInput As System.Windows.Forms.Label
    Friend WithEvents PosInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents WidthInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents WidthLabel As System.Windows.Forms.Label
    Friend WithEvents HeightInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents LengthInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents LengthLabel As System.Windows.Forms.Label
    Friend WithEvents lbuPosition As System.Windows.Forms.Label
    Friend WithEvents lbuLength As System.Windows.Forms.Label
    Friend WithEvents lbuHeight As System.Windows.Forms.Label
    Friend WithEvents lbuWidth As System.Windows.Forms.Label
    Friend WithEvents LayersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AirTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents AirTypeLabel As System.Windows.Forms.Label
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
    Friend WithEvents PrimaryLayerLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryLayerLabel As System.Windows.Forms.Label
    Friend WithEvents ResistanceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DimensionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nmOpening As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbuOpening As System.Windows.Forms.Label
    Friend WithEvents DoorTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents cmdDoor As VentsimUI.HyperLinkStyleLabel
    Friend WithEvents GrpFire As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents EventList As System.Windows.Forms.ListBox
    Friend WithEvents btnAddEvent As System.Windows.Forms.Button
    Friend WithEvents chkDynamicMonitor As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDeleteVentfire As System.Windows.Forms.Button
    Friend WithEvents cmbFireEvent As VentsimUI.ComboBoxSeperator
    Friend WithEvents btnEditPresetVentfire As System.Windows.Forms.Button
    Friend WithEvents btnGraphItem As System.Windows.Forms.Button
    Friend WithEvents pictVentFireOnOff As System.Windows.Forms.PictureBox
    Friend WithEvents chkFireEvent As System.Windows.Forms.CheckBox
    Friend WithEvents GroupDataBox As System.Windows.Forms.GroupBox
    Friend WithEvents cmbExtendedData As VentsimUI.ComboBoxSeperator
    Friend WithEvents btnEditFavorites As System.Windows.Forms.Button
    Friend WithEvents btnDeleteExtended As System.Windows.Forms.Button
    Friend WithEvents OpenOutwardsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabDesign As System.Windows.Forms.TabPage
    Friend WithEvents TabInfo As System.Windows.Forms.TabPage
    Friend WithEvents GroupPanelHeatCalc2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents lbuInfoQ As System.Windows.Forms.Label
    Friend WithEvents txtInfoQ As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lbuInfoP As System.Windows.Forms.Label
    Friend WithEvents txtInfoP As System.Windows.Forms.TextBox
    Public WithEvents txtMOUT As System.Windows.Forms.TextBox
    Public WithEvents txtMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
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
    Public WithEvents HRHOut As System.Windows.Forms.TextBox
    Public WithEvents HWBOut As System.Windows.Forms.TextBox
    Public WithEvents HDBOut As System.Windows.Forms.TextBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtIndexMain As System.Windows.Forms.TextBox

End Class
