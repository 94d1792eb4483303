<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgCavingBlast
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.nmDiameter = New System.Windows.Forms.NumericUpDown()
        Me.lbuDiameter = New System.Windows.Forms.Label()
        Me.lblCaveDiameter = New System.Windows.Forms.Label()
        Me.nmLowestPoint = New System.Windows.Forms.NumericUpDown()
        Me.lbuLowestElevation = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nmHighestPoint = New System.Windows.Forms.NumericUpDown()
        Me.lbuHighestElevation = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nmMuckPileHeight = New System.Windows.Forms.NumericUpDown()
        Me.lbuMuckPileHeight = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbuHeight = New System.Windows.Forms.Label()
        Me.txtCaveHeight = New System.Windows.Forms.TextBox()
        Me.lblLength = New System.Windows.Forms.Label()
        Me.lbuVolume = New System.Windows.Forms.Label()
        Me.txtCaveVolume = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panelgraph = New System.Windows.Forms.Panel()
        Me.AirBlastGraph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.nmMuckPileResistance = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbuTime = New System.Windows.Forms.Label()
        Me.nmTimestep = New System.Windows.Forms.NumericUpDown()
        Me.lbuVerticalM = New System.Windows.Forms.Label()
        Me.nmGroupVertical = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbuQuantity = New System.Windows.Forms.Label()
        Me.txtFlowOut = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbuDensity1 = New System.Windows.Forms.Label()
        Me.txtCaveDensity = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbuDensity2 = New System.Windows.Forms.Label()
        Me.txtFreeAirDensity = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkLetSealsFail = New System.Windows.Forms.CheckBox()
        Me.btnCopyToClipboard = New System.Windows.Forms.Button()
        Me.btnImageForm = New System.Windows.Forms.Button()
        Me.nmExtraTime = New System.Windows.Forms.NumericUpDown()
        Me.lbuTime2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.nmFallenRockHeight = New System.Windows.Forms.NumericUpDown()
        Me.lbuFallenRock = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblCaveLengthWidth = New System.Windows.Forms.Label()
        Me.nmLength = New System.Windows.Forms.NumericUpDown()
        Me.nmWidth = New System.Windows.Forms.NumericUpDown()
        Me.lbuLength = New System.Windows.Forms.Label()
        Me.cmbShape = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbVoidSpaceMethod = New System.Windows.Forms.ComboBox()
        Me.nmMinimumHeight = New System.Windows.Forms.NumericUpDown()
        Me.lbuMinimumHeight = New System.Windows.Forms.Label()
        Me.nmCollapsedRockPorosity = New System.Windows.Forms.NumericUpDown()
        Me.lbuPorosity = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnVoidSpaceHelp = New System.Windows.Forms.Button()
        CType(Me.nmDiameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmLowestPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmHighestPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmMuckPileHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelgraph.SuspendLayout()
        CType(Me.AirBlastGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmMuckPileResistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmTimestep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmGroupVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmExtraTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmFallenRockHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmMinimumHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmCollapsedRockPorosity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'nmDiameter
        '
        Me.nmDiameter.DecimalPlaces = 2
        Me.nmDiameter.Enabled = False
        Me.nmDiameter.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmDiameter.Location = New System.Drawing.Point(214, 20)
        Me.nmDiameter.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nmDiameter.Minimum = New Decimal(New Integer() {3, 0, 0, 131072})
        Me.nmDiameter.Name = "nmDiameter"
        Me.nmDiameter.Size = New System.Drawing.Size(83, 20)
        Me.nmDiameter.TabIndex = 29
        Me.nmDiameter.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'lbuDiameter
        '
        Me.lbuDiameter.AutoSize = True
        Me.lbuDiameter.Location = New System.Drawing.Point(303, 22)
        Me.lbuDiameter.Name = "lbuDiameter"
        Me.lbuDiameter.Size = New System.Drawing.Size(35, 13)
        Me.lbuDiameter.TabIndex = 30
        Me.lbuDiameter.Text = "meters"
        '
        'lblCaveDiameter
        '
        Me.lblCaveDiameter.AutoSize = True
        Me.lblCaveDiameter.Location = New System.Drawing.Point(212, 3)
        Me.lblCaveDiameter.Name = "lblCaveDiameter"
        Me.lblCaveDiameter.Size = New System.Drawing.Size(49, 13)
        Me.lblCaveDiameter.TabIndex = 28
        Me.lblCaveDiameter.Text = "Diameter"
        '
        'nmLowestPoint
        '
        Me.nmLowestPoint.DecimalPlaces = 2
        Me.nmLowestPoint.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmLowestPoint.Location = New System.Drawing.Point(19, 68)
        Me.nmLowestPoint.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nmLowestPoint.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.nmLowestPoint.Name = "nmLowestPoint"
        Me.nmLowestPoint.Size = New System.Drawing.Size(83, 20)
        Me.nmLowestPoint.TabIndex = 26
        Me.nmLowestPoint.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'lbuLowestElevation
        '
        Me.lbuLowestElevation.AutoSize = True
        Me.lbuLowestElevation.Location = New System.Drawing.Point(108, 70)
        Me.lbuLowestElevation.Name = "lbuLowestElevation"
        Me.lbuLowestElevation.Size = New System.Drawing.Size(35, 13)
        Me.lbuLowestElevation.TabIndex = 27
        Me.lbuLowestElevation.Text = "meters"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Lowest Elevation"
        '
        'nmHighestPoint
        '
        Me.nmHighestPoint.DecimalPlaces = 2
        Me.nmHighestPoint.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmHighestPoint.Location = New System.Drawing.Point(19, 20)
        Me.nmHighestPoint.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmHighestPoint.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.nmHighestPoint.Name = "nmHighestPoint"
        Me.nmHighestPoint.Size = New System.Drawing.Size(83, 20)
        Me.nmHighestPoint.TabIndex = 23
        Me.nmHighestPoint.Value = New Decimal(New Integer() {13, 0, 0, 65536})
        '
        'lbuHighestElevation
        '
        Me.lbuHighestElevation.AutoSize = True
        Me.lbuHighestElevation.Location = New System.Drawing.Point(108, 22)
        Me.lbuHighestElevation.Name = "lbuHighestElevation"
        Me.lbuHighestElevation.Size = New System.Drawing.Size(35, 13)
        Me.lbuHighestElevation.TabIndex = 24
        Me.lbuHighestElevation.Text = "meters"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Highest Elevation"
        '
        'nmMuckPileHeight
        '
        Me.nmMuckPileHeight.DecimalPlaces = 2
        Me.nmMuckPileHeight.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmMuckPileHeight.Location = New System.Drawing.Point(19, 21)
        Me.nmMuckPileHeight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmMuckPileHeight.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.nmMuckPileHeight.Name = "nmMuckPileHeight"
        Me.nmMuckPileHeight.Size = New System.Drawing.Size(83, 20)
        Me.nmMuckPileHeight.TabIndex = 32
        Me.nmMuckPileHeight.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lbuMuckPileHeight
        '
        Me.lbuMuckPileHeight.AutoSize = True
        Me.lbuMuckPileHeight.Location = New System.Drawing.Point(108, 23)
        Me.lbuMuckPileHeight.Name = "lbuMuckPileHeight"
        Me.lbuMuckPileHeight.Size = New System.Drawing.Size(35, 13)
        Me.lbuMuckPileHeight.TabIndex = 33
        Me.lbuMuckPileHeight.Text = "meters"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Muck Pile Height Gain"
        '
        'lbuHeight
        '
        Me.lbuHeight.AutoSize = True
        Me.lbuHeight.Location = New System.Drawing.Point(307, 22)
        Me.lbuHeight.Name = "lbuHeight"
        Me.lbuHeight.Size = New System.Drawing.Size(35, 13)
        Me.lbuHeight.TabIndex = 36
        Me.lbuHeight.Text = "meters"
        '
        'txtCaveHeight
        '
        Me.txtCaveHeight.Location = New System.Drawing.Point(222, 20)
        Me.txtCaveHeight.Name = "txtCaveHeight"
        Me.txtCaveHeight.ReadOnly = True
        Me.txtCaveHeight.Size = New System.Drawing.Size(79, 20)
        Me.txtCaveHeight.TabIndex = 35
        '
        'lblLength
        '
        Me.lblLength.AutoSize = True
        Me.lblLength.Location = New System.Drawing.Point(221, 4)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(38, 13)
        Me.lblLength.TabIndex = 34
        Me.lblLength.Text = "Height"
        '
        'lbuVolume
        '
        Me.lbuVolume.AutoSize = True
        Me.lbuVolume.Location = New System.Drawing.Point(306, 70)
        Me.lbuVolume.Name = "lbuVolume"
        Me.lbuVolume.Size = New System.Drawing.Size(35, 13)
        Me.lbuVolume.TabIndex = 38
        Me.lbuVolume.Text = "meters"
        '
        'txtCaveVolume
        '
        Me.txtCaveVolume.Location = New System.Drawing.Point(221, 68)
        Me.txtCaveVolume.Name = "txtCaveVolume"
        Me.txtCaveVolume.ReadOnly = True
        Me.txtCaveVolume.Size = New System.Drawing.Size(79, 20)
        Me.txtCaveVolume.TabIndex = 37
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(221, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Air Volume"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(819, 475)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 40
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(512, 475)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 41
        Me.btnClose.Text = "Cancel"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Panelgraph
        '
        Me.Panelgraph.BackColor = System.Drawing.Color.White
        Me.Panelgraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panelgraph.Controls.Add(Me.AirBlastGraph)
        Me.Panelgraph.Location = New System.Drawing.Point(440, 2)
        Me.Panelgraph.Name = "Panelgraph"
        Me.Panelgraph.Size = New System.Drawing.Size(457, 413)
        Me.Panelgraph.TabIndex = 42
        '
        'AirBlastGraph
        '
        Me.AirBlastGraph.BackColor = System.Drawing.Color.White
        Me.AirBlastGraph.BorderlineColor = System.Drawing.Color.White
        Me.AirBlastGraph.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.AxisX.IntervalAutoMode = DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IntervalAutoMode = DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.Name = "ChartArea1"
        Me.AirBlastGraph.ChartAreas.Add(ChartArea1)
        Me.AirBlastGraph.Location = New System.Drawing.Point(-2, -3)
        Me.AirBlastGraph.Name = "AirBlastGraph"
        Series5.ChartArea = "ChartArea1"
        Series5.Name = "Series1"
        Me.AirBlastGraph.Series.Add(Series5)
        Me.AirBlastGraph.Size = New System.Drawing.Size(489, 480)
        Me.AirBlastGraph.TabIndex = 2
        Me.AirBlastGraph.Text = "Chart1"
        '
        'nmMuckPileResistance
        '
        Me.nmMuckPileResistance.DecimalPlaces = 3
        Me.nmMuckPileResistance.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.nmMuckPileResistance.Location = New System.Drawing.Point(18, 64)
        Me.nmMuckPileResistance.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.nmMuckPileResistance.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nmMuckPileResistance.Name = "nmMuckPileResistance"
        Me.nmMuckPileResistance.Size = New System.Drawing.Size(83, 20)
        Me.nmMuckPileResistance.TabIndex = 44
        Me.nmMuckPileResistance.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 26)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Muck Pile" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Roughness"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 432)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "Timing"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 459)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Air Blast Time Range"
        '
        'lbuTime
        '
        Me.lbuTime.AutoSize = True
        Me.lbuTime.Location = New System.Drawing.Point(254, 478)
        Me.lbuTime.Name = "lbuTime"
        Me.lbuTime.Size = New System.Drawing.Size(44, 13)
        Me.lbuTime.TabIndex = 50
        Me.lbuTime.Text = "seconds"
        '
        'nmTimestep
        '
        Me.nmTimestep.Location = New System.Drawing.Point(163, 476)
        Me.nmTimestep.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nmTimestep.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmTimestep.Name = "nmTimestep"
        Me.nmTimestep.Size = New System.Drawing.Size(85, 20)
        Me.nmTimestep.TabIndex = 48
        Me.nmTimestep.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'lbuVerticalM
        '
        Me.lbuVerticalM.AutoSize = True
        Me.lbuVerticalM.Location = New System.Drawing.Point(303, 47)
        Me.lbuVerticalM.Name = "lbuVerticalM"
        Me.lbuVerticalM.Size = New System.Drawing.Size(35, 13)
        Me.lbuVerticalM.TabIndex = 56
        Me.lbuVerticalM.Text = "meters"
        '
        'nmGroupVertical
        '
        Me.nmGroupVertical.DecimalPlaces = 2
        Me.nmGroupVertical.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmGroupVertical.Location = New System.Drawing.Point(214, 45)
        Me.nmGroupVertical.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nmGroupVertical.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nmGroupVertical.Name = "nmGroupVertical"
        Me.nmGroupVertical.Size = New System.Drawing.Size(83, 20)
        Me.nmGroupVertical.TabIndex = 54
        Me.nmGroupVertical.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Vertical Blending Distance"
        '
        'lbuQuantity
        '
        Me.lbuQuantity.AutoSize = True
        Me.lbuQuantity.Location = New System.Drawing.Point(67, 22)
        Me.lbuQuantity.Name = "lbuQuantity"
        Me.lbuQuantity.Size = New System.Drawing.Size(122, 13)
        Me.lbuQuantity.TabIndex = 58
        Me.lbuQuantity.Text = "Flow-out Rate (cubic m/s)"
        '
        'txtFlowOut
        '
        Me.txtFlowOut.Location = New System.Drawing.Point(18, 20)
        Me.txtFlowOut.Name = "txtFlowOut"
        Me.txtFlowOut.ReadOnly = True
        Me.txtFlowOut.Size = New System.Drawing.Size(43, 20)
        Me.txtFlowOut.TabIndex = 57
        Me.txtFlowOut.Text = "500000"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Release"
        '
        'lbuDensity1
        '
        Me.lbuDensity1.AutoSize = True
        Me.lbuDensity1.Location = New System.Drawing.Point(80, 22)
        Me.lbuDensity1.Name = "lbuDensity1"
        Me.lbuDensity1.Size = New System.Drawing.Size(116, 13)
        Me.lbuDensity1.TabIndex = 60
        Me.lbuDensity1.Text = "Air Density (kg/cubic m)"
        '
        'txtCaveDensity
        '
        Me.txtCaveDensity.Location = New System.Drawing.Point(18, 20)
        Me.txtCaveDensity.Name = "txtCaveDensity"
        Me.txtCaveDensity.ReadOnly = True
        Me.txtCaveDensity.Size = New System.Drawing.Size(58, 20)
        Me.txtCaveDensity.TabIndex = 59
        Me.txtCaveDensity.Text = "0.1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "Initial"
        '
        'lbuDensity2
        '
        Me.lbuDensity2.AutoSize = True
        Me.lbuDensity2.Location = New System.Drawing.Point(80, 22)
        Me.lbuDensity2.Name = "lbuDensity2"
        Me.lbuDensity2.Size = New System.Drawing.Size(116, 13)
        Me.lbuDensity2.TabIndex = 63
        Me.lbuDensity2.Text = "Air Density (kg/cubic m)"
        '
        'txtFreeAirDensity
        '
        Me.txtFreeAirDensity.Location = New System.Drawing.Point(18, 20)
        Me.txtFreeAirDensity.Name = "txtFreeAirDensity"
        Me.txtFreeAirDensity.ReadOnly = True
        Me.txtFreeAirDensity.Size = New System.Drawing.Size(58, 20)
        Me.txtFreeAirDensity.TabIndex = 62
        Me.txtFreeAirDensity.Text = "1.18"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 13)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Ambient"
        '
        'chkLetSealsFail
        '
        Me.chkLetSealsFail.AutoSize = True
        Me.chkLetSealsFail.Location = New System.Drawing.Point(12, 417)
        Me.chkLetSealsFail.Name = "chkLetSealsFail"
        Me.chkLetSealsFail.Size = New System.Drawing.Size(75, 17)
        Me.chkLetSealsFail.TabIndex = 65
        Me.chkLetSealsFail.Text = "Let seals fail"
        Me.chkLetSealsFail.UseVisualStyleBackColor = True
        '
        'btnCopyToClipboard
        '
        Me.btnCopyToClipboard.Location = New System.Drawing.Point(300, 475)
        Me.btnCopyToClipboard.Name = "btnCopyToClipboard"
        Me.btnCopyToClipboard.Size = New System.Drawing.Size(82, 23)
        Me.btnCopyToClipboard.TabIndex = 66
        Me.btnCopyToClipboard.Text = "Copy to Clipboard"
        Me.btnCopyToClipboard.UseVisualStyleBackColor = True
        '
        'btnImageForm
        '
        Me.btnImageForm.Location = New System.Drawing.Point(388, 475)
        Me.btnImageForm.Name = "btnImageForm"
        Me.btnImageForm.Size = New System.Drawing.Size(118, 23)
        Me.btnImageForm.TabIndex = 67
        Me.btnImageForm.Text = "Export Image to PDF"
        Me.btnImageForm.UseVisualStyleBackColor = True
        '
        'nmExtraTime
        '
        Me.nmExtraTime.Location = New System.Drawing.Point(161, 501)
        Me.nmExtraTime.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nmExtraTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmExtraTime.Name = "nmExtraTime"
        Me.nmExtraTime.Size = New System.Drawing.Size(87, 20)
        Me.nmExtraTime.TabIndex = 70
        Me.nmExtraTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbuTime2
        '
        Me.lbuTime2.AutoSize = True
        Me.lbuTime2.Location = New System.Drawing.Point(254, 503)
        Me.lbuTime2.Name = "lbuTime2"
        Me.lbuTime2.Size = New System.Drawing.Size(44, 13)
        Me.lbuTime2.TabIndex = 71
        Me.lbuTime2.Text = "seconds"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 483)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 13)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Extra Time Steps Displayed"
        '
        'nmFallenRockHeight
        '
        Me.nmFallenRockHeight.DecimalPlaces = 2
        Me.nmFallenRockHeight.Enabled = False
        Me.nmFallenRockHeight.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmFallenRockHeight.Location = New System.Drawing.Point(20, 14)
        Me.nmFallenRockHeight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmFallenRockHeight.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.nmFallenRockHeight.Name = "nmFallenRockHeight"
        Me.nmFallenRockHeight.Size = New System.Drawing.Size(83, 20)
        Me.nmFallenRockHeight.TabIndex = 72
        Me.nmFallenRockHeight.Value = New Decimal(New Integer() {32, 0, 0, 131072})
        '
        'lbuFallenRock
        '
        Me.lbuFallenRock.AutoSize = True
        Me.lbuFallenRock.Location = New System.Drawing.Point(109, 16)
        Me.lbuFallenRock.Name = "lbuFallenRock"
        Me.lbuFallenRock.Size = New System.Drawing.Size(35, 13)
        Me.lbuFallenRock.TabIndex = 73
        Me.lbuFallenRock.Text = "meters"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "Fallen Rock Drop"
        '
        'lblCaveLengthWidth
        '
        Me.lblCaveLengthWidth.AutoSize = True
        Me.lblCaveLengthWidth.Location = New System.Drawing.Point(16, 45)
        Me.lblCaveLengthWidth.Name = "lblCaveLengthWidth"
        Me.lblCaveLengthWidth.Size = New System.Drawing.Size(105, 13)
        Me.lblCaveLengthWidth.TabIndex = 26
        Me.lblCaveLengthWidth.Text = "Cave Length and Width"
        '
        'nmLength
        '
        Me.nmLength.DecimalPlaces = 2
        Me.nmLength.Enabled = False
        Me.nmLength.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmLength.Location = New System.Drawing.Point(19, 61)
        Me.nmLength.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nmLength.Minimum = New Decimal(New Integer() {3, 0, 0, 131072})
        Me.nmLength.Name = "nmLength"
        Me.nmLength.Size = New System.Drawing.Size(83, 20)
        Me.nmLength.TabIndex = 27
        Me.nmLength.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'nmWidth
        '
        Me.nmWidth.DecimalPlaces = 2
        Me.nmWidth.Enabled = False
        Me.nmWidth.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmWidth.Location = New System.Drawing.Point(19, 20)
        Me.nmWidth.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nmWidth.Minimum = New Decimal(New Integer() {3, 0, 0, 131072})
        Me.nmWidth.Name = "nmWidth"
        Me.nmWidth.Size = New System.Drawing.Size(83, 20)
        Me.nmWidth.TabIndex = 26
        Me.nmWidth.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'lbuLength
        '
        Me.lbuLength.AutoSize = True
        Me.lbuLength.Location = New System.Drawing.Point(108, 63)
        Me.lbuLength.Name = "lbuLength"
        Me.lbuLength.Size = New System.Drawing.Size(35, 13)
        Me.lbuLength.TabIndex = 30
        Me.lbuLength.Text = "meters"
        '
        'cmbShape
        '
        Me.cmbShape.FormattingEnabled = True
        Me.cmbShape.Items.AddRange(New Object() {"Circular", "Elliptical"})
        Me.cmbShape.Location = New System.Drawing.Point(224, 20)
        Me.cmbShape.Name = "cmbShape"
        Me.cmbShape.Size = New System.Drawing.Size(121, 21)
        Me.cmbShape.TabIndex = 74
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(224, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "Shape"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 13)
        Me.Label15.TabIndex = 77
        Me.Label15.Text = "Void Space Method"
        '
        'cmbVoidSpaceMethod
        '
        Me.cmbVoidSpaceMethod.FormattingEnabled = True
        Me.cmbVoidSpaceMethod.Items.AddRange(New Object() {"Reduce area below minimum cave height", "Increase cave height"})
        Me.cmbVoidSpaceMethod.Location = New System.Drawing.Point(19, 58)
        Me.cmbVoidSpaceMethod.Name = "cmbVoidSpaceMethod"
        Me.cmbVoidSpaceMethod.Size = New System.Drawing.Size(365, 21)
        Me.cmbVoidSpaceMethod.TabIndex = 76
        '
        'nmMinimumHeight
        '
        Me.nmMinimumHeight.DecimalPlaces = 2
        Me.nmMinimumHeight.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmMinimumHeight.Location = New System.Drawing.Point(19, 98)
        Me.nmMinimumHeight.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nmMinimumHeight.Minimum = New Decimal(New Integer() {3, 0, 0, 131072})
        Me.nmMinimumHeight.Name = "nmMinimumHeight"
        Me.nmMinimumHeight.Size = New System.Drawing.Size(83, 20)
        Me.nmMinimumHeight.TabIndex = 26
        Me.nmMinimumHeight.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'lbuMinimumHeight
        '
        Me.lbuMinimumHeight.AutoSize = True
        Me.lbuMinimumHeight.Location = New System.Drawing.Point(108, 100)
        Me.lbuMinimumHeight.Name = "lbuMinimumHeight"
        Me.lbuMinimumHeight.Size = New System.Drawing.Size(35, 13)
        Me.lbuMinimumHeight.TabIndex = 30
        Me.lbuMinimumHeight.Text = "meters"
        '
        'nmCollapsedRockPorosity
        '
        Me.nmCollapsedRockPorosity.DecimalPlaces = 2
        Me.nmCollapsedRockPorosity.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmCollapsedRockPorosity.Location = New System.Drawing.Point(19, 138)
        Me.nmCollapsedRockPorosity.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nmCollapsedRockPorosity.Minimum = New Decimal(New Integer() {3, 0, 0, 131072})
        Me.nmCollapsedRockPorosity.Name = "nmCollapsedRockPorosity"
        Me.nmCollapsedRockPorosity.Size = New System.Drawing.Size(83, 20)
        Me.nmCollapsedRockPorosity.TabIndex = 26
        Me.nmCollapsedRockPorosity.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'lbuPorosity
        '
        Me.lbuPorosity.AutoSize = True
        Me.lbuPorosity.Location = New System.Drawing.Point(108, 140)
        Me.lbuPorosity.Name = "lbuPorosity"
        Me.lbuPorosity.Size = New System.Drawing.Size(15, 13)
        Me.lbuPorosity.TabIndex = 30
        Me.lbuPorosity.Text = "%"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nmWidth)
        Me.GroupBox1.Controls.Add(Me.lbuLength)
        Me.GroupBox1.Controls.Add(Me.nmLength)
        Me.GroupBox1.Controls.Add(Me.lblCaveLengthWidth)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(131, 100)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nmDiameter)
        Me.GroupBox2.Controls.Add(Me.lbuDiameter)
        Me.GroupBox2.Controls.Add(Me.lblCaveDiameter)
        Me.GroupBox2.Location = New System.Drawing.Point(145, 38)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(289, 53)
        Me.GroupBox2.TabIndex = 79
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbVoidSpaceMethod)
        Me.GroupBox3.Controls.Add(Me.lbuMinimumHeight)
        Me.GroupBox3.Controls.Add(Me.nmMinimumHeight)
        Me.GroupBox3.Controls.Add(Me.nmCollapsedRockPorosity)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.lbuPorosity)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 144)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(422, 170)
        Me.GroupBox3.TabIndex = 80
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lbuFallenRock)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.nmFallenRockHeight)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.nmMuckPileHeight)
        Me.GroupBox4.Controls.Add(Me.lbuMuckPileHeight)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 320)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(422, 81)
        Me.GroupBox4.TabIndex = 81
        Me.GroupBox4.TabStop = False
        '
        'btnVoidSpaceHelp
        '
        Me.btnVoidSpaceHelp.Location = New System.Drawing.Point(394, 198)
        Me.btnVoidSpaceHelp.Name = "btnVoidSpaceHelp"
        Me.btnVoidSpaceHelp.Size = New System.Drawing.Size(22, 23)
        Me.btnVoidSpaceHelp.TabIndex = 78
        Me.btnVoidSpaceHelp.TabStop = False
        Me.btnVoidSpaceHelp.Text = "?"
        Me.btnVoidSpaceHelp.UseVisualStyleBackColor = True
        '
        'dlgCavingBlast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(905, 537)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnVoidSpaceHelp)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmbShape)
        Me.Controls.Add(Me.lbuTime2)
        Me.Controls.Add(Me.nmExtraTime)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnImageForm)
        Me.Controls.Add(Me.btnCopyToClipboard)
        Me.Controls.Add(Me.chkLetSealsFail)
        Me.Controls.Add(Me.lbuDensity2)
        Me.Controls.Add(Me.txtFreeAirDensity)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbuDensity1)
        Me.Controls.Add(Me.txtCaveDensity)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtFlowOut)
        Me.Controls.Add(Me.lbuQuantity)
        Me.Controls.Add(Me.lbuVerticalM)
        Me.Controls.Add(Me.nmGroupVertical)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lbuTime)
        Me.Controls.Add(Me.nmTimestep)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nmMuckPileResistance)
        Me.Controls.Add(Me.lbuVolume)
        Me.Controls.Add(Me.txtCaveVolume)
        Me.Controls.Add(Me.lbuHeight)
        Me.Controls.Add(Me.txtCaveHeight)
        Me.Controls.Add(Me.Panelgraph)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblLength)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgCavingBlast"
        Me.ShowIcon = False
        Me.TopMost = True
        CType(Me.nmDiameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmLowestPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmHighestPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmMuckPileHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelgraph.ResumeLayout(False)
        CType(Me.AirBlastGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmMuckPileResistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmTimestep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmGroupVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmExtraTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmFallenRockHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmMinimumHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmCollapsedRockPorosity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nmDiameter As NumericUpDown
    Public WithEvents lbuDiameter As Label
    Public WithEvents lblCaveDiameter As Label
    Friend WithEvents nmLowestPoint As NumericUpDown
    Public WithEvents lbuLowestElevation As Label
    Public WithEvents Label2 As Label
    Friend WithEvents nmHighestPoint As NumericUpDown
    Public WithEvents lbuHighestElevation As Label
    Public WithEvents Label4 As Label
    Friend WithEvents nmMuckPileHeight As NumericUpDown
    Public WithEvents lbuMuckPileHeight As Label
    Public WithEvents Label6 As Label
    Public WithEvents lbuHeight As Label
    Friend WithEvents txtCaveHeight As TextBox
    Public WithEvents lblLength As Label
    Public WithEvents lbuVolume As Label
    Friend WithEvents txtCaveVolume As TextBox
    Public WithEvents Label3 As Label
    Friend WithEvents btnOk As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents Panelgraph As Panel
    Friend WithEvents AirBlastGraph As DataVisualization.Charting.Chart
    Friend WithEvents nmMuckPileResistance As NumericUpDown
    Public WithEvents Label1 As Label
    Public WithEvents Label7 As Label
    Public WithEvents Label5 As Label
    Public WithEvents lbuTime As Label
    Friend WithEvents nmTimestep As NumericUpDown
    Public WithEvents lbuVerticalM As Label
    Friend WithEvents nmGroupVertical As NumericUpDown
    Public WithEvents Label9 As Label
    Public WithEvents lbuQuantity As Label
    Friend WithEvents txtFlowOut As TextBox
    Public WithEvents Label10 As Label
    Public WithEvents lbuDensity1 As Label
    Friend WithEvents txtCaveDensity As TextBox
    Public WithEvents Label11 As Label
    Public WithEvents lbuDensity2 As Label
    Friend WithEvents txtFreeAirDensity As TextBox
    Public WithEvents Label12 As Label
    Friend WithEvents chkLetSealsFail As CheckBox
    Friend WithEvents btnCopyToClipboard As Button
    Friend WithEvents btnImageForm As Button
    Friend WithEvents nmExtraTime As NumericUpDown
    Public WithEvents lbuTime2 As Label
    Public WithEvents Label13 As Label
    Friend WithEvents nmFallenRockHeight As NumericUpDown
    Public WithEvents lbuFallenRock As Label
    Public WithEvents Label14 As Label
    Public WithEvents lblCaveLengthWidth As Label
    Friend WithEvents nmLength As NumericUpDown
    Friend WithEvents nmWidth As NumericUpDown
    Public WithEvents lbuLength As Label
    Friend WithEvents cmbShape As ComboBox
    Public WithEvents Label8 As Label
    Public WithEvents Label15 As Label
    Friend WithEvents cmbVoidSpaceMethod As ComboBox
    Friend WithEvents nmMinimumHeight As NumericUpDown
    Public WithEvents lbuMinimumHeight As Label
    Friend WithEvents nmCollapsedRockPorosity As NumericUpDown
    Public WithEvents lbuPorosity As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents btnVoidSpaceHelp As Button
End Class
