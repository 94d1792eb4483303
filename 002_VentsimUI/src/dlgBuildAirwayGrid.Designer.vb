<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgBuildAirwayGrid
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.nmPillarWidth = New System.Windows.Forms.NumericUpDown()
        Me.nmLength = New System.Windows.Forms.NumericUpDown()
        Me.nmWidthLeft = New System.Windows.Forms.NumericUpDown()
        Me.nmWidthRight = New System.Windows.Forms.NumericUpDown()
        Me.lbuPillarWidth = New System.Windows.Forms.Label()
        Me.lbuLength = New System.Windows.Forms.Label()
        Me.lbuWidthLeft = New System.Windows.Forms.Label()
        Me.lbuWidthRight = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTotalWidth = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbuOrientation = New System.Windows.Forms.Label()
        Me.nmOrientation = New System.Windows.Forms.NumericUpDown()
        Me.btnBuild = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbGrid = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbuAirwayHeight = New System.Windows.Forms.Label()
        Me.lbuAirwayWidth = New System.Windows.Forms.Label()
        Me.nmAirwayHeight = New System.Windows.Forms.NumericUpDown()
        Me.nmAirwayWidth = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtActualSize = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbuPillarLength = New System.Windows.Forms.Label()
        Me.nmPillarLength = New System.Windows.Forms.NumericUpDown()
        Me.cmbPillarDefinition = New System.Windows.Forms.ComboBox()
        Me.lblPillarDefinition = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbuLayerSpacing = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.nmLayerSpacing = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.nmLayers = New System.Windows.Forms.NumericUpDown()
        Me.chkSwitchToVertical = New System.Windows.Forms.CheckBox()
        CType(Me.nmPillarWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmWidthLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmWidthRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmOrientation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbGrid.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nmAirwayHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmAirwayWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmPillarLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmLayerSpacing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmLayers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nmPillarWidth
        '
        Me.nmPillarWidth.Location = New System.Drawing.Point(105, 121)
        Me.nmPillarWidth.Name = "nmPillarWidth"
        Me.nmPillarWidth.Size = New System.Drawing.Size(72, 20)
        Me.nmPillarWidth.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.nmPillarWidth, "Width of each pillar.")
        '
        'nmLength
        '
        Me.nmLength.Location = New System.Drawing.Point(105, 92)
        Me.nmLength.Name = "nmLength"
        Me.nmLength.Size = New System.Drawing.Size(72, 20)
        Me.nmLength.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.nmLength, "Length (along airway) of the pillar.")
        '
        'nmWidthLeft
        '
        Me.nmWidthLeft.Location = New System.Drawing.Point(105, 33)
        Me.nmWidthLeft.Name = "nmWidthLeft"
        Me.nmWidthLeft.Size = New System.Drawing.Size(72, 20)
        Me.nmWidthLeft.TabIndex = 28
        Me.nmWidthLeft.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ToolTip1.SetToolTip(Me.nmWidthLeft, "Distance from starting point (left) to the first pillar. Set this to zero to loca" &
        "te one pillar at the starting point.")
        '
        'nmWidthRight
        '
        Me.nmWidthRight.Location = New System.Drawing.Point(104, 62)
        Me.nmWidthRight.Name = "nmWidthRight"
        Me.nmWidthRight.Size = New System.Drawing.Size(72, 20)
        Me.nmWidthRight.TabIndex = 26
        Me.nmWidthRight.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ToolTip1.SetToolTip(Me.nmWidthRight, "Width from last pillar to the end point. Set this to zero to locate one pillar at" &
        " the end point.")
        '
        'lbuPillarWidth
        '
        Me.lbuPillarWidth.AutoSize = True
        Me.lbuPillarWidth.Location = New System.Drawing.Point(13, 124)
        Me.lbuPillarWidth.Name = "lbuPillarWidth"
        Me.lbuPillarWidth.Size = New System.Drawing.Size(72, 13)
        Me.lbuPillarWidth.TabIndex = 33
        Me.lbuPillarWidth.Text = "Pillar Width m"
        '
        'lbuLength
        '
        Me.lbuLength.AutoSize = True
        Me.lbuLength.Location = New System.Drawing.Point(13, 96)
        Me.lbuLength.Name = "lbuLength"
        Me.lbuLength.Size = New System.Drawing.Size(61, 13)
        Me.lbuLength.TabIndex = 31
        Me.lbuLength.Text = "Pillar Length"
        '
        'lbuWidthLeft
        '
        Me.lbuWidthLeft.AutoSize = True
        Me.lbuWidthLeft.Location = New System.Drawing.Point(14, 36)
        Me.lbuWidthLeft.Name = "lbuWidthLeft"
        Me.lbuWidthLeft.Size = New System.Drawing.Size(70, 13)
        Me.lbuWidthLeft.TabIndex = 29
        Me.lbuWidthLeft.Text = "Width To 1st m"
        '
        'lbuWidthRight
        '
        Me.lbuWidthRight.AutoSize = True
        Me.lbuWidthRight.Location = New System.Drawing.Point(14, 66)
        Me.lbuWidthRight.Name = "lbuWidthRight"
        Me.lbuWidthRight.Size = New System.Drawing.Size(74, 13)
        Me.lbuWidthRight.TabIndex = 27
        Me.lbuWidthRight.Text = "Width From m"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(183, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "= 0,"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(183, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "= 0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(183, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "= 0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(183, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "= 0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Total Airway m"
        '
        'txtTotalWidth
        '
        Me.txtTotalWidth.Enabled = False
        Me.txtTotalWidth.Location = New System.Drawing.Point(113, 152)
        Me.txtTotalWidth.Name = "txtTotalWidth"
        Me.txtTotalWidth.Size = New System.Drawing.Size(64, 20)
        Me.txtTotalWidth.TabIndex = 40
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(134, 214)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Degrees"
        '
        'lbuOrientation
        '
        Me.lbuOrientation.AutoSize = True
        Me.lbuOrientation.Location = New System.Drawing.Point(13, 206)
        Me.lbuOrientation.Name = "lbuOrientation"
        Me.lbuOrientation.Size = New System.Drawing.Size(64, 13)
        Me.lbuOrientation.TabIndex = 42
        Me.lbuOrientation.Text = "Orientation"
        '
        'nmOrientation
        '
        Me.nmOrientation.DecimalPlaces = 3
        Me.nmOrientation.Location = New System.Drawing.Point(83, 206)
        Me.nmOrientation.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.nmOrientation.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nmOrientation.Name = "nmOrientation"
        Me.nmOrientation.Size = New System.Drawing.Size(49, 20)
        Me.nmOrientation.TabIndex = 43
        '
        'btnBuild
        '
        Me.btnBuild.Location = New System.Drawing.Point(136, 349)
        Me.btnBuild.Name = "btnBuild"
        Me.btnBuild.Size = New System.Drawing.Size(75, 23)
        Me.btnBuild.TabIndex = 44
        Me.btnBuild.Text = "Build"
        Me.btnBuild.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(297, 349)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 45
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(216, 349)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 46
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'gbGrid
        '
        Me.gbGrid.Controls.Add(Me.Label4)
        Me.gbGrid.Controls.Add(Me.Label3)
        Me.gbGrid.Controls.Add(Me.Label2)
        Me.gbGrid.Controls.Add(Me.Label1)
        Me.gbGrid.Controls.Add(Me.nmOrientation)
        Me.gbGrid.Controls.Add(Me.lbuOrientation)
        Me.gbGrid.Controls.Add(Me.Label6)
        Me.gbGrid.Controls.Add(Me.nmLength)
        Me.gbGrid.Controls.Add(Me.lbuLength)
        Me.gbGrid.Controls.Add(Me.nmPillarWidth)
        Me.gbGrid.Controls.Add(Me.lbuPillarWidth)
        Me.gbGrid.Controls.Add(Me.nmWidthRight)
        Me.gbGrid.Controls.Add(Me.txtTotalWidth)
        Me.gbGrid.Controls.Add(Me.nmWidthLeft)
        Me.gbGrid.Controls.Add(Me.Label5)
        Me.gbGrid.Controls.Add(Me.lbuWidthRight)
        Me.gbGrid.Controls.Add(Me.lbuWidthLeft)
        Me.gbGrid.Location = New System.Drawing.Point(12, 12)
        Me.gbGrid.Name = "gbGrid"
        Me.gbGrid.Size = New System.Drawing.Size(446, 242)
        Me.gbGrid.TabIndex = 47
        Me.gbGrid.TabStop = False
        Me.gbGrid.Text = "Grid"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkSwitchToVertical)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.nmLayers)
        Me.GroupBox2.Controls.Add(Me.lbuLayerSpacing)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.nmLayerSpacing)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lbuAirwayHeight)
        Me.GroupBox2.Controls.Add(Me.lbuAirwayWidth)
        Me.GroupBox2.Controls.Add(Me.nmAirwayHeight)
        Me.GroupBox2.Controls.Add(Me.nmAirwayWidth)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtActualSize)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.lbuPillarLength)
        Me.GroupBox2.Controls.Add(Me.nmPillarLength)
        Me.GroupBox2.Controls.Add(Me.cmbPillarDefinition)
        Me.GroupBox2.Controls.Add(Me.lblPillarDefinition)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 260)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(446, 83)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pillar"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Pillar Definition m"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Airway Section"
        '
        'lbuAirwayHeight
        '
        Me.lbuAirwayHeight.Location = New System.Drawing.Point(252, 90)
        Me.lbuAirwayHeight.Name = "lbuAirwayHeight"
        Me.lbuAirwayHeight.Size = New System.Drawing.Size(0, 0)
        Me.lbuAirwayHeight.TabIndex = 13
        Me.lbuAirwayHeight.Text = "Height m"
        '
        'lbuAirwayWidth
        '
        Me.lbuAirwayWidth.Location = New System.Drawing.Point(156, 90)
        Me.lbuAirwayWidth.Name = "lbuAirwayWidth"
        Me.lbuAirwayWidth.Size = New System.Drawing.Size(0, 0)
        Me.lbuAirwayWidth.TabIndex = 12
        Me.lbuAirwayWidth.Text = "Width m"
        '
        'nmAirwayHeight
        '
        Me.nmAirwayHeight.DecimalPlaces = 3
        Me.nmAirwayHeight.Location = New System.Drawing.Point(383, 88)
        Me.nmAirwayHeight.Name = "nmAirwayHeight"
        Me.nmAirwayHeight.Size = New System.Drawing.Size(49, 20)
        Me.nmAirwayHeight.TabIndex = 7
        '
        'nmAirwayWidth
        '
        Me.nmAirwayWidth.DecimalPlaces = 3
        Me.nmAirwayWidth.Location = New System.Drawing.Point(280, 89)
        Me.nmAirwayWidth.Name = "nmAirwayWidth"
        Me.nmAirwayWidth.Size = New System.Drawing.Size(49, 20)
        Me.nmAirwayWidth.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(97, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Actual Size m"
        '
        'txtActualSize
        '
        Me.txtActualSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtActualSize.Location = New System.Drawing.Point(170, 16)
        Me.txtActualSize.Name = "txtActualSize"
        Me.txtActualSize.ReadOnly = True
        Me.txtActualSize.Size = New System.Drawing.Size(262, 20)
        Me.txtActualSize.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Gap"
        '
        'lbuPillarLength
        '
        Me.lbuPillarLength.AutoSize = True
        Me.lbuPillarLength.Location = New System.Drawing.Point(44, 43)
        Me.lbuPillarLength.Name = "lbuPillarLength"
        Me.lbuPillarLength.Size = New System.Drawing.Size(64, 13)
        Me.lbuPillarLength.TabIndex = 8
        Me.lbuPillarLength.Text = "Pillar Length"
        '
        'nmPillarLength
        '
        Me.nmPillarLength.DecimalPlaces = 3
        Me.nmPillarLength.Location = New System.Drawing.Point(114, 38)
        Me.nmPillarLength.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.nmPillarLength.Name = "nmPillarLength"
        Me.nmPillarLength.Size = New System.Drawing.Size(79, 20)
        Me.nmPillarLength.TabIndex = 1
        '
        'cmbPillarDefinition
        '
        Me.cmbPillarDefinition.FormattingEnabled = True
        Me.cmbPillarDefinition.Location = New System.Drawing.Point(241, 14)
        Me.cmbPillarDefinition.Name = "cmbPillarDefinition"
        Me.cmbPillarDefinition.Size = New System.Drawing.Size(192, 21)
        Me.cmbPillarDefinition.TabIndex = 0
        '
        'lblPillarDefinition
        '
        Me.lblPillarDefinition.AutoSize = True
        Me.lblPillarDefinition.Location = New System.Drawing.Point(16, 18)
        Me.lblPillarDefinition.Name = "lblPillarDefinition"
        Me.lblPillarDefinition.Size = New System.Drawing.Size(214, 13)
        Me.lblPillarDefinition.TabIndex = 0
        Me.lblPillarDefinition.Text = "Choose pillar cross sectional area in mine coal"
        '
        'lbuLayerSpacing
        '
        Me.lbuLayerSpacing.AutoSize = True
        Me.lbuLayerSpacing.Location = New System.Drawing.Point(244, 42)
        Me.lbuLayerSpacing.Name = "lbuLayerSpacing"
        Me.lbuLayerSpacing.Size = New System.Drawing.Size(101, 13)
        Me.lbuLayerSpacing.TabIndex = 19
        Me.lbuLayerSpacing.Text = "Layer Spacing (m) ="
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(198, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Spacing"
        '
        'nmLayerSpacing
        '
        Me.nmLayerSpacing.DecimalPlaces = 2
        Me.nmLayerSpacing.Enabled = False
        Me.nmLayerSpacing.Location = New System.Drawing.Point(347, 39)
        Me.nmLayerSpacing.Name = "nmLayerSpacing"
        Me.nmLayerSpacing.Size = New System.Drawing.Size(85, 20)
        Me.nmLayerSpacing.TabIndex = 17
        Me.nmLayerSpacing.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(244, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Layers"
        '
        'nmLayers
        '
        Me.nmLayers.Location = New System.Drawing.Point(347, 15)
        Me.nmLayers.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmLayers.Name = "nmLayers"
        Me.nmLayers.Size = New System.Drawing.Size(85, 20)
        Me.nmLayers.TabIndex = 20
        Me.nmLayers.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkSwitchToVertical
        '
        Me.chkSwitchToVertical.AutoSize = True
        Me.chkSwitchToVertical.Location = New System.Drawing.Point(16, 62)
        Me.chkSwitchToVertical.Name = "chkSwitchToVertical"
        Me.chkSwitchToVertical.Size = New System.Drawing.Size(112, 17)
        Me.chkSwitchToVertical.TabIndex = 22
        Me.chkSwitchToVertical.Text = "Rotate to Vertical"
        Me.chkSwitchToVertical.UseVisualStyleBackColor = True
        '
        'dlgBuildAirwayGrid
        '
        Me.ClientSize = New System.Drawing.Size(470, 384)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbGrid)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnBuild)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "dlgBuildAirwayGrid"
        Me.Text = "Build Airway Pillar Grid"
        CType(Me.nmPillarWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmWidthLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmWidthRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmOrientation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbGrid.ResumeLayout(False)
        Me.gbGrid.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nmAirwayHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmAirwayWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmPillarLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmLayerSpacing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmLayers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents nmPillarWidth As NumericUpDown
    Friend WithEvents nmLength As NumericUpDown
    Friend WithEvents nmWidthLeft As NumericUpDown
    Friend WithEvents nmWidthRight As NumericUpDown
    Friend WithEvents lbuPillarWidth As Label
    Friend WithEvents lbuLength As Label
    Friend WithEvents lbuWidthLeft As Label
    Friend WithEvents lbuWidthRight As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtTotalWidth As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents lbuOrientation As Label
    Friend WithEvents nmOrientation As NumericUpDown
    Friend WithEvents btnBuild As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents gbGrid As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents lbuAirwayHeight As Label
    Friend WithEvents lbuAirwayWidth As Label
    Friend WithEvents nmAirwayHeight As NumericUpDown
    Friend WithEvents nmAirwayWidth As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents txtActualSize As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents lbuPillarLength As Label
    Friend WithEvents nmPillarLength As NumericUpDown
    Friend WithEvents cmbPillarDefinition As ComboBox
    Friend WithEvents lblPillarDefinition As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lbuLayerSpacing As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents nmLayerSpacing As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents nmLayers As NumericUpDown
    Friend WithEvents chkSwitchToVertical As CheckBox
End Class
