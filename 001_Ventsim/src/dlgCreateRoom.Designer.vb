<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgCreateRoom
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgCreateRoom))
        Me.OffsetGroup = New System.Windows.Forms.GroupBox()
        Me.OffsetZInput = New System.Windows.Forms.NumericUpDown()
        Me.OffsetYInput = New System.Windows.Forms.NumericUpDown()
        Me.OffsetXInput = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AddPointButton = New System.Windows.Forms.Button()
        Me.PointsList = New System.Windows.Forms.ListView()
        Me.PointX = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PointY = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RemovePointButton = New System.Windows.Forms.Button()
        Me.SelectedPointGroup = New System.Windows.Forms.GroupBox()
        Me.SelectedYInput = New System.Windows.Forms.NumericUpDown()
        Me.SelectedXInput = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SelectedPointWarning = New System.Windows.Forms.Label()
        Me.SolidGroup = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VolumeInput = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HeightInput = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AccButton = New System.Windows.Forms.Button()
        Me.CancButton = New System.Windows.Forms.Button()
        Me.RoomBox = New System.Windows.Forms.PictureBox()
        Me.NotSimpleWarning = New System.Windows.Forms.Label()
        Me.NotEnoughPointsWarning = New System.Windows.Forms.Label()
        Me.PrimaryLayerLabel = New System.Windows.Forms.Label()
        Me.SecondaryLayerLabel = New System.Windows.Forms.Label()
        Me.LayersGroup = New System.Windows.Forms.GroupBox()
        Me.SecondaryLayerCombo = New System.Windows.Forms.ComboBox()
        Me.PrimaryLayerCombo = New System.Windows.Forms.ComboBox()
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
        Me.AirTypeCombo = New System.Windows.Forms.ComboBox()
        Me.AirTypeLabel = New System.Windows.Forms.Label()
        Me.OffsetGroup.SuspendLayout()
        CType(Me.OffsetZInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffsetYInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffsetXInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectedPointGroup.SuspendLayout()
        CType(Me.SelectedYInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectedXInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SolidGroup.SuspendLayout()
        CType(Me.VolumeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeightInput, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'OffsetGroup
        '
        Me.OffsetGroup.Controls.Add(Me.OffsetZInput)
        Me.OffsetGroup.Controls.Add(Me.OffsetYInput)
        Me.OffsetGroup.Controls.Add(Me.OffsetXInput)
        Me.OffsetGroup.Controls.Add(Me.Label3)
        Me.OffsetGroup.Controls.Add(Me.Label2)
        Me.OffsetGroup.Controls.Add(Me.Label1)
        Me.OffsetGroup.Location = New System.Drawing.Point(343, 598)
        Me.OffsetGroup.Name = "OffsetGroup"
        Me.OffsetGroup.Size = New System.Drawing.Size(359, 172)
        Me.OffsetGroup.TabIndex = 0
        Me.OffsetGroup.TabStop = False
        Me.OffsetGroup.Text = "Offset"
        '
        'OffsetZInput
        '
        Me.OffsetZInput.Location = New System.Drawing.Point(77, 130)
        Me.OffsetZInput.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.OffsetZInput.Name = "OffsetZInput"
        Me.OffsetZInput.Size = New System.Drawing.Size(224, 23)
        Me.OffsetZInput.TabIndex = 6
        '
        'OffsetYInput
        '
        Me.OffsetYInput.Location = New System.Drawing.Point(77, 67)
        Me.OffsetYInput.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.OffsetYInput.Name = "OffsetYInput"
        Me.OffsetYInput.Size = New System.Drawing.Size(224, 23)
        Me.OffsetYInput.TabIndex = 5
        '
        'OffsetXInput
        '
        Me.OffsetXInput.Location = New System.Drawing.Point(77, 33)
        Me.OffsetXInput.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.OffsetXInput.Name = "OffsetXInput"
        Me.OffsetXInput.Size = New System.Drawing.Size(224, 23)
        Me.OffsetXInput.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Yaxis:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Zaxis:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Xaxis:"
        '
        'AddPointButton
        '
        Me.AddPointButton.Location = New System.Drawing.Point(343, 603)
        Me.AddPointButton.Name = "AddPointButton"
        Me.AddPointButton.Size = New System.Drawing.Size(108, 23)
        Me.AddPointButton.TabIndex = 1
        Me.AddPointButton.Text = "Add point"
        Me.AddPointButton.UseVisualStyleBackColor = True
        '
        'PointsList
        '
        Me.PointsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.PointX, Me.PointY})
        Me.PointsList.FullRowSelect = True
        Me.PointsList.GridLines = True
        Me.PointsList.HideSelection = False
        Me.PointsList.Location = New System.Drawing.Point(343, 631)
        Me.PointsList.Name = "PointsList"
        Me.PointsList.Size = New System.Drawing.Size(198, 97)
        Me.PointsList.TabIndex = 2
        Me.PointsList.UseCompatibleStateImageBehavior = False
        Me.PointsList.View = System.Windows.Forms.View.Details
        '
        'PointX
        '
        Me.PointX.Text = "X"
        Me.PointX.Width = 72
        '
        'PointY
        '
        Me.PointY.Text = "Y"
        Me.PointY.Width = 70
        '
        'RemovePointButton
        '
        Me.RemovePointButton.Enabled = False
        Me.RemovePointButton.Location = New System.Drawing.Point(457, 603)
        Me.RemovePointButton.Name = "RemovePointButton"
        Me.RemovePointButton.Size = New System.Drawing.Size(106, 23)
        Me.RemovePointButton.TabIndex = 3
        Me.RemovePointButton.Text = "Remove point"
        Me.RemovePointButton.UseVisualStyleBackColor = True
        '
        'SelectedPointGroup
        '
        Me.SelectedPointGroup.Controls.Add(Me.SelectedYInput)
        Me.SelectedPointGroup.Controls.Add(Me.SelectedXInput)
        Me.SelectedPointGroup.Controls.Add(Me.Label5)
        Me.SelectedPointGroup.Controls.Add(Me.Label6)
        Me.SelectedPointGroup.Controls.Add(Me.SelectedPointWarning)
        Me.SelectedPointGroup.Location = New System.Drawing.Point(343, 598)
        Me.SelectedPointGroup.Name = "SelectedPointGroup"
        Me.SelectedPointGroup.Size = New System.Drawing.Size(359, 172)
        Me.SelectedPointGroup.TabIndex = 4
        Me.SelectedPointGroup.TabStop = False
        Me.SelectedPointGroup.Text = "Selected point"
        '
        'SelectedYInput
        '
        Me.SelectedYInput.Location = New System.Drawing.Point(77, 67)
        Me.SelectedYInput.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SelectedYInput.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SelectedYInput.Name = "SelectedYInput"
        Me.SelectedYInput.Size = New System.Drawing.Size(224, 23)
        Me.SelectedYInput.TabIndex = 8
        '
        'SelectedXInput
        '
        Me.SelectedXInput.Location = New System.Drawing.Point(77, 33)
        Me.SelectedXInput.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SelectedXInput.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SelectedXInput.Name = "SelectedXInput"
        Me.SelectedXInput.Size = New System.Drawing.Size(224, 23)
        Me.SelectedXInput.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Yaxis:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Xaxis:"
        '
        'SelectedPointWarning
        '
        Me.SelectedPointWarning.AutoSize = True
        Me.SelectedPointWarning.Font = New System.Drawing.Font("Garamond", 16.0!, System.Drawing.FontStyle.Bold)
        Me.SelectedPointWarning.ForeColor = System.Drawing.Color.Red
        Me.SelectedPointWarning.Location = New System.Drawing.Point(23, 119)
        Me.SelectedPointWarning.Name = "SelectedPointWarning"
        Me.SelectedPointWarning.Size = New System.Drawing.Size(329, 56)
        Me.SelectedPointWarning.TabIndex = 5
        Me.SelectedPointWarning.Text = resources.GetString("SelectedPointWarning.Text")
        '
        'SolidGroup
        '
        Me.SolidGroup.Controls.Add(Me.Label9)
        Me.SolidGroup.Controls.Add(Me.Label7)
        Me.SolidGroup.Controls.Add(Me.VolumeInput)
        Me.SolidGroup.Controls.Add(Me.Label4)
        Me.SolidGroup.Controls.Add(Me.HeightInput)
        Me.SolidGroup.Controls.Add(Me.Label8)
        Me.SolidGroup.Location = New System.Drawing.Point(343, 598)
        Me.SolidGroup.Name = "SolidGroup"
        Me.SolidGroup.Size = New System.Drawing.Size(359, 172)
        Me.SolidGroup.TabIndex = 5
        Me.SolidGroup.TabStop = False
        Me.SolidGroup.Text = "Solid volume"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Garamond", 12.0!)
        Me.Label9.Location = New System.Drawing.Point(300, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 19)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "ms"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Garamond", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(300, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 19)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "m^3"
        '
        'VolumeInput
        '
        Me.VolumeInput.Location = New System.Drawing.Point(89, 74)
        Me.VolumeInput.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.VolumeInput.Name = "VolumeInput"
        Me.VolumeInput.Size = New System.Drawing.Size(205, 23)
        Me.VolumeInput.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Garamond", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(16, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 19)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Volume:"
        '
        'HeightInput
        '
        Me.HeightInput.Location = New System.Drawing.Point(89, 37)
        Me.HeightInput.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.HeightInput.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.HeightInput.Name = "HeightInput"
        Me.HeightInput.Size = New System.Drawing.Size(205, 23)
        Me.HeightInput.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Garamond", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(31, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 19)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Height:"
        '
        'AccButton
        '
        Me.AccButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.AccButton.Location = New System.Drawing.Point(619, 628)
        Me.AccButton.Name = "AccButton"
        Me.AccButton.Size = New System.Drawing.Size(83, 34)
        Me.AccButton.TabIndex = 6
        Me.AccButton.Text = "Accept"
        Me.AccButton.UseVisualStyleBackColor = True
        '
        'CancButton
        '
        Me.CancButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancButton.Location = New System.Drawing.Point(619, 668)
        Me.CancButton.Name = "CancButton"
        Me.CancButton.Size = New System.Drawing.Size(83, 34)
        Me.CancButton.TabIndex = 7
        Me.CancButton.Text = "Cancel"
        Me.CancButton.UseVisualStyleBackColor = True
        '
        'RoomBox
        '
        Me.RoomBox.BackColor = System.Drawing.Color.White
        Me.RoomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RoomBox.Location = New System.Drawing.Point(720, 16)
        Me.RoomBox.Name = "RoomBox"
        Me.RoomBox.Size = New System.Drawing.Size(654, 738)
        Me.RoomBox.TabIndex = 8
        Me.RoomBox.TabStop = False
        '
        'NotSimpleWarning
        '
        Me.NotSimpleWarning.AutoSize = True
        Me.NotSimpleWarning.Font = New System.Drawing.Font("Garamond", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NotSimpleWarning.ForeColor = System.Drawing.Color.Red
        Me.NotSimpleWarning.Location = New System.Drawing.Point(319, 266)
        Me.NotSimpleWarning.Name = "NotSimpleWarning"
        Me.NotSimpleWarning.Size = New System.Drawing.Size(398, 124)
        Me.NotSimpleWarning.TabIndex = 9
        Me.NotSimpleWarning.Text = "THE PROVIDED POINTS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DO NOT CREATE A SIMPLE POLYGON."
        Me.NotSimpleWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotEnoughPointsWarning
        '
        Me.NotEnoughPointsWarning.AutoSize = True
        Me.NotEnoughPointsWarning.Font = New System.Drawing.Font("Garamond", 20.0!, System.Drawing.FontStyle.Bold)
        Me.NotEnoughPointsWarning.ForeColor = System.Drawing.Color.Orange
        Me.NotEnoughPointsWarning.Location = New System.Drawing.Point(313, 266)
        Me.NotEnoughPointsWarning.Name = "NotEnoughPointsWarning"
        Me.NotEnoughPointsWarning.Size = New System.Drawing.Size(390, 124)
        Me.NotEnoughPointsWarning.TabIndex = 10
        Me.NotEnoughPointsWarning.Text = "THERE MUST BE AT LEAST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 POINTS IN THIS PLANE."
        Me.NotEnoughPointsWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrimaryLayerLabel
        '
        Me.PrimaryLayerLabel.AutoSize = True
        Me.PrimaryLayerLabel.Location = New System.Drawing.Point(11, 4)
        Me.PrimaryLayerLabel.Name = "PrimaryLayerLabel"
        Me.PrimaryLayerLabel.Size = New System.Drawing.Size(106, 17)
        Me.PrimaryLayerLabel.TabIndex = 2
        Me.PrimaryLayerLabel.Text = "Primary stratum"
        '
        'SecondaryLayerLabel
        '
        Me.SecondaryLayerLabel.AutoSize = True
        Me.SecondaryLayerLabel.Location = New System.Drawing.Point(15, 39)
        Me.SecondaryLayerLabel.Name = "SecondaryLayerLabel"
        Me.SecondaryLayerLabel.Size = New System.Drawing.Size(122, 17)
        Me.SecondaryLayerLabel.TabIndex = 3
        Me.SecondaryLayerLabel.Text = "Secondary stratum"
        '
        'LayersGroup
        '
        Me.LayersGroup.Controls.Add(Me.SecondaryLayerCombo)
        Me.LayersGroup.Controls.Add(Me.PrimaryLayerCombo)
        Me.LayersGroup.Controls.Add(Me.SecondaryLayerLabel)
        Me.LayersGroup.Controls.Add(Me.PrimaryLayerLabel)
        Me.LayersGroup.Location = New System.Drawing.Point(343, 276)
        Me.LayersGroup.Name = "LayersGroup"
        Me.LayersGroup.Size = New System.Drawing.Size(359, 129)
        Me.LayersGroup.TabIndex = 11
        Me.LayersGroup.TabStop = False
        Me.LayersGroup.Text = "Layers"
        '
        'SecondaryLayerCombo
        '
        Me.SecondaryLayerCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SecondaryLayerCombo.FormattingEnabled = True
        Me.SecondaryLayerCombo.Location = New System.Drawing.Point(7, 58)
        Me.SecondaryLayerCombo.Name = "SecondaryLayerCombo"
        Me.SecondaryLayerCombo.Size = New System.Drawing.Size(341, 24)
        Me.SecondaryLayerCombo.TabIndex = 5
        '
        'PrimaryLayerCombo
        '
        Me.PrimaryLayerCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrimaryLayerCombo.FormattingEnabled = True
        Me.PrimaryLayerCombo.Location = New System.Drawing.Point(7, 26)
        Me.PrimaryLayerCombo.Name = "PrimaryLayerCombo"
        Me.PrimaryLayerCombo.Size = New System.Drawing.Size(341, 24)
        Me.PrimaryLayerCombo.TabIndex = 4
        '
        'st24
        '
        Me.st24.BackColor = System.Drawing.Color.Gray
        Me.st24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st24.Location = New System.Drawing.Point(573, 33)
        Me.st24.Name = "st24"
        Me.st24.Size = New System.Drawing.Size(16, 16)
        Me.st24.TabIndex = 46
        Me.st24.TabStop = False
        '
        'st23
        '
        Me.st23.BackColor = System.Drawing.Color.Blue
        Me.st23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st23.Location = New System.Drawing.Point(553, 33)
        Me.st23.Name = "st23"
        Me.st23.Size = New System.Drawing.Size(16, 16)
        Me.st23.TabIndex = 47
        Me.st23.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(341, 518)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(213, 17)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Select type of material to remove:"
        '
        'st22
        '
        Me.st22.BackColor = System.Drawing.Color.DarkTurquoise
        Me.st22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st22.Location = New System.Drawing.Point(533, 33)
        Me.st22.Name = "st22"
        Me.st22.Size = New System.Drawing.Size(16, 16)
        Me.st22.TabIndex = 44
        Me.st22.TabStop = False
        '
        'st21
        '
        Me.st21.BackColor = System.Drawing.Color.Violet
        Me.st21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st21.Location = New System.Drawing.Point(513, 33)
        Me.st21.Name = "st21"
        Me.st21.Size = New System.Drawing.Size(16, 16)
        Me.st21.TabIndex = 45
        Me.st21.TabStop = False
        '
        'st20
        '
        Me.st20.BackColor = System.Drawing.Color.Salmon
        Me.st20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st20.Location = New System.Drawing.Point(493, 33)
        Me.st20.Name = "st20"
        Me.st20.Size = New System.Drawing.Size(16, 16)
        Me.st20.TabIndex = 42
        Me.st20.TabStop = False
        '
        'st19
        '
        Me.st19.BackColor = System.Drawing.Color.DeepPink
        Me.st19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st19.Location = New System.Drawing.Point(473, 33)
        Me.st19.Name = "st19"
        Me.st19.Size = New System.Drawing.Size(16, 16)
        Me.st19.TabIndex = 43
        Me.st19.TabStop = False
        '
        'st18
        '
        Me.st18.BackColor = System.Drawing.Color.Green
        Me.st18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st18.Location = New System.Drawing.Point(453, 33)
        Me.st18.Name = "st18"
        Me.st18.Size = New System.Drawing.Size(16, 16)
        Me.st18.TabIndex = 40
        Me.st18.TabStop = False
        '
        'st17
        '
        Me.st17.BackColor = System.Drawing.Color.DarkRed
        Me.st17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st17.Location = New System.Drawing.Point(433, 33)
        Me.st17.Name = "st17"
        Me.st17.Size = New System.Drawing.Size(16, 16)
        Me.st17.TabIndex = 41
        Me.st17.TabStop = False
        '
        'st16
        '
        Me.st16.BackColor = System.Drawing.Color.Blue
        Me.st16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st16.Location = New System.Drawing.Point(413, 33)
        Me.st16.Name = "st16"
        Me.st16.Size = New System.Drawing.Size(16, 16)
        Me.st16.TabIndex = 38
        Me.st16.TabStop = False
        '
        'st15
        '
        Me.st15.BackColor = System.Drawing.Color.Black
        Me.st15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st15.Location = New System.Drawing.Point(393, 33)
        Me.st15.Name = "st15"
        Me.st15.Size = New System.Drawing.Size(16, 16)
        Me.st15.TabIndex = 39
        Me.st15.TabStop = False
        '
        'st14
        '
        Me.st14.BackColor = System.Drawing.Color.Cyan
        Me.st14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st14.Location = New System.Drawing.Point(373, 33)
        Me.st14.Name = "st14"
        Me.st14.Size = New System.Drawing.Size(16, 16)
        Me.st14.TabIndex = 36
        Me.st14.TabStop = False
        '
        'st13
        '
        Me.st13.BackColor = System.Drawing.Color.LightYellow
        Me.st13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st13.Location = New System.Drawing.Point(353, 33)
        Me.st13.Name = "st13"
        Me.st13.Size = New System.Drawing.Size(16, 16)
        Me.st13.TabIndex = 37
        Me.st13.TabStop = False
        '
        'st12
        '
        Me.st12.BackColor = System.Drawing.Color.Yellow
        Me.st12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st12.Location = New System.Drawing.Point(333, 33)
        Me.st12.Name = "st12"
        Me.st12.Size = New System.Drawing.Size(16, 16)
        Me.st12.TabIndex = 34
        Me.st12.TabStop = False
        '
        'st11
        '
        Me.st11.BackColor = System.Drawing.Color.Cyan
        Me.st11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st11.Location = New System.Drawing.Point(313, 33)
        Me.st11.Name = "st11"
        Me.st11.Size = New System.Drawing.Size(16, 16)
        Me.st11.TabIndex = 35
        Me.st11.TabStop = False
        '
        'st10
        '
        Me.st10.BackColor = System.Drawing.Color.Black
        Me.st10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st10.Location = New System.Drawing.Point(293, 33)
        Me.st10.Name = "st10"
        Me.st10.Size = New System.Drawing.Size(16, 16)
        Me.st10.TabIndex = 32
        Me.st10.TabStop = False
        '
        'st9
        '
        Me.st9.BackColor = System.Drawing.Color.OrangeRed
        Me.st9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st9.Location = New System.Drawing.Point(273, 33)
        Me.st9.Name = "st9"
        Me.st9.Size = New System.Drawing.Size(16, 16)
        Me.st9.TabIndex = 33
        Me.st9.TabStop = False
        '
        'st8
        '
        Me.st8.BackColor = System.Drawing.Color.Orange
        Me.st8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st8.Location = New System.Drawing.Point(253, 33)
        Me.st8.Name = "st8"
        Me.st8.Size = New System.Drawing.Size(16, 16)
        Me.st8.TabIndex = 30
        Me.st8.TabStop = False
        '
        'st7
        '
        Me.st7.BackColor = System.Drawing.Color.DimGray
        Me.st7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st7.Location = New System.Drawing.Point(233, 33)
        Me.st7.Name = "st7"
        Me.st7.Size = New System.Drawing.Size(16, 16)
        Me.st7.TabIndex = 31
        Me.st7.TabStop = False
        '
        'st6
        '
        Me.st6.BackColor = System.Drawing.Color.CornflowerBlue
        Me.st6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st6.Location = New System.Drawing.Point(213, 33)
        Me.st6.Name = "st6"
        Me.st6.Size = New System.Drawing.Size(16, 16)
        Me.st6.TabIndex = 28
        Me.st6.TabStop = False
        '
        'st5
        '
        Me.st5.BackColor = System.Drawing.Color.ForestGreen
        Me.st5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st5.Location = New System.Drawing.Point(193, 33)
        Me.st5.Name = "st5"
        Me.st5.Size = New System.Drawing.Size(16, 16)
        Me.st5.TabIndex = 29
        Me.st5.TabStop = False
        '
        'st4
        '
        Me.st4.BackColor = System.Drawing.Color.Blue
        Me.st4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st4.Location = New System.Drawing.Point(173, 33)
        Me.st4.Name = "st4"
        Me.st4.Size = New System.Drawing.Size(16, 16)
        Me.st4.TabIndex = 26
        Me.st4.TabStop = False
        '
        'st3
        '
        Me.st3.BackColor = System.Drawing.Color.Coral
        Me.st3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st3.Location = New System.Drawing.Point(153, 33)
        Me.st3.Name = "st3"
        Me.st3.Size = New System.Drawing.Size(16, 16)
        Me.st3.TabIndex = 27
        Me.st3.TabStop = False
        '
        'st2
        '
        Me.st2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.st2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st2.Location = New System.Drawing.Point(133, 33)
        Me.st2.Name = "st2"
        Me.st2.Size = New System.Drawing.Size(16, 16)
        Me.st2.TabIndex = 24
        Me.st2.TabStop = False
        '
        'st1
        '
        Me.st1.BackColor = System.Drawing.Color.RoyalBlue
        Me.st1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st1.Location = New System.Drawing.Point(113, 33)
        Me.st1.Name = "st1"
        Me.st1.Size = New System.Drawing.Size(16, 16)
        Me.st1.TabIndex = 25
        Me.st1.TabStop = False
        '
        'AirTypeCombo
        '
        Me.AirTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AirTypeCombo.FormattingEnabled = True
        Me.AirTypeCombo.Items.AddRange(New Object() {"Solid", "Roadway", "Return Airway", "Fresh Airway", "Mixed Airway", "Inaccessible", "Partially Accessible", "Partially Inaccessible"})
        Me.AirTypeCombo.Location = New System.Drawing.Point(343, 538)
        Me.AirTypeCombo.Name = "AirTypeCombo"
        Me.AirTypeCombo.Size = New System.Drawing.Size(185, 24)
        Me.AirTypeCombo.TabIndex = 49
        '
        'AirTypeLabel
        '
        Me.AirTypeLabel.AutoSize = True
        Me.AirTypeLabel.Location = New System.Drawing.Point(409, 566)
        Me.AirTypeLabel.Name = "AirTypeLabel"
        Me.AirTypeLabel.Size = New System.Drawing.Size(129, 17)
        Me.AirTypeLabel.TabIndex = 50
        Me.AirTypeLabel.Text = "[AIR TYPE OPTIONS]"
        '
        'dlgCreateRoom
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ClientSize = New System.Drawing.Size(1395, 770)
        Me.Controls.Add(Me.AirTypeLabel)
        Me.Controls.Add(Me.AirTypeCombo)
        Me.Controls.Add(Me.st24)
        Me.Controls.Add(Me.st23)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.st22)
        Me.Controls.Add(Me.st21)
        Me.Controls.Add(Me.st20)
        Me.Controls.Add(Me.st19)
        Me.Controls.Add(Me.st18)
        Me.Controls.Add(Me.st17)
        Me.Controls.Add(Me.st16)
        Me.Controls.Add(Me.st15)
        Me.Controls.Add(Me.st14)
        Me.Controls.Add(Me.st13)
        Me.Controls.Add(Me.st12)
        Me.Controls.Add(Me.st11)
        Me.Controls.Add(Me.st10)
        Me.Controls.Add(Me.st9)
        Me.Controls.Add(Me.st8)
        Me.Controls.Add(Me.st7)
        Me.Controls.Add(Me.st6)
        Me.Controls.Add(Me.st5)
        Me.Controls.Add(Me.st4)
        Me.Controls.Add(Me.st3)
        Me.Controls.Add(Me.st2)
        Me.Controls.Add(Me.st1)
        Me.Controls.Add(Me.NotEnoughPointsWarning)
        Me.Controls.Add(Me.NotSimpleWarning)
        Me.Controls.Add(Me.RoomBox)
        Me.Controls.Add(Me.CancButton)
        Me.Controls.Add(Me.AccButton)
        Me.Controls.Add(Me.SolidGroup)
        Me.Controls.Add(Me.RemovePointButton)
        Me.Controls.Add(Me.PointsList)
        Me.Controls.Add(Me.AddPointButton)
        Me.Controls.Add(Me.SelectedPointGroup)
        Me.Controls.Add(Me.OffsetGroup)
        Me.Controls.Add(Me.LayersGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgCreateRoom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create room"
        Me.OffsetGroup.ResumeLayout(False)
        Me.OffsetGroup.PerformLayout()
        CType(Me.OffsetZInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffsetYInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffsetXInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectedPointGroup.ResumeLayout(False)
        Me.SelectedPointGroup.PerformLayout()
        CType(Me.SelectedYInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectedXInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SolidGroup.ResumeLayout(False)
        Me.SolidGroup.PerformLayout()
        CType(Me.VolumeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeightInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayersGroup.ResumeLayout(False)
        Me.LayersGroup.PerformLayout()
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OffsetGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OffsetZInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents OffsetYInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents OffsetXInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AddPointButton As System.Windows.Forms.Button
    Friend WithEvents PointsList As System.Windows.Forms.ListView
    Friend WithEvents PointX As System.Windows.Forms.ColumnHeader
    Friend WithEvents PointY As System.Windows.Forms.ColumnHeader
    Friend WithEvents RemovePointButton As System.Windows.Forms.Button
    Friend WithEvents SelectedPointGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SelectedYInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents SelectedXInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SelectedPointWarning As System.Windows.Forms.Label
    Friend WithEvents SolidGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents VolumeInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HeightInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AccButton As System.Windows.Forms.Button
    Friend WithEvents CancButton As System.Windows.Forms.Button
    Friend WithEvents RoomBox As System.Windows.Forms.PictureBox
    Friend WithEvents NotSimpleWarning As System.Windows.Forms.Label
    Friend WithEvents NotEnoughPointsWarning As System.Windows.Forms.Label
    Friend WithEvents PrimaryLayerLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryLayerLabel As System.Windows.Forms.Label
    Friend WithEvents LayersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SecondaryLayerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PrimaryLayerCombo As System.Windows.Forms.ComboBox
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
    Friend WithEvents AirTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents AirTypeLabel As System.Windows.Forms.Label
End Class
