<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dlgAnnualFlywheelResults
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.txtAirwayIndex = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAirwayName = New System.Windows.Forms.TextBox()
        Me.txtAirwayUnique = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblTemperatureUnits2 = New System.Windows.Forms.Label()
        Me.txtSimTempWB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblTemperatureUnits1 = New System.Windows.Forms.Label()
        Me.txtSimTempDB = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtFlywheelPhaseLag = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblTemperatureUnits8 = New System.Windows.Forms.Label()
        Me.txtFlywheelVarWB = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblTemperatureUnits7 = New System.Windows.Forms.Label()
        Me.txtFlywheelVarDB = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblTemperatureUnits6 = New System.Windows.Forms.Label()
        Me.txtFlywheelMinWB = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblTemperatureUnits5 = New System.Windows.Forms.Label()
        Me.txtFlywheelMinDB = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblTemperatureUnits4 = New System.Windows.Forms.Label()
        Me.txtFlywheelMaxWB = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblTemperatureUnits3 = New System.Windows.Forms.Label()
        Me.txtFlywheelMaxDB = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnCopyToClipboard = New System.Windows.Forms.Button()
        Me.btnImageForm = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GraphTabs = New System.Windows.Forms.TabControl()
        Me.TabTemperatures = New System.Windows.Forms.TabPage()
        Me.TabAirflows = New System.Windows.Forms.TabPage()
        Me.TabHeatAdded = New System.Windows.Forms.TabPage()
        Me.ChartAnnTemp = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartAnnAirflow = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartAnnHeatAdded = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabFuel = New System.Windows.Forms.TabPage()
        Me.ChartAnnFuel = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabCoolerCost = New System.Windows.Forms.TabPage()
        Me.ChartAnnCoolerCost = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabEnergyContent = New System.Windows.Forms.TabPage()
        Me.ChartEnergyContent = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GraphTabs.SuspendLayout()
        Me.TabTemperatures.SuspendLayout()
        Me.TabAirflows.SuspendLayout()
        Me.TabHeatAdded.SuspendLayout()
        CType(Me.ChartAnnTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartAnnAirflow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartAnnHeatAdded, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabFuel.SuspendLayout()
        CType(Me.ChartAnnFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCoolerCost.SuspendLayout()
        CType(Me.ChartAnnCoolerCost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabEnergyContent.SuspendLayout()
        CType(Me.ChartEnergyContent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(660, 393)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 22)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        '
        'txtAirwayIndex
        '
        Me.txtAirwayIndex.BackColor = System.Drawing.Color.White
        Me.txtAirwayIndex.Location = New System.Drawing.Point(18, 55)
        Me.txtAirwayIndex.Name = "txtAirwayIndex"
        Me.txtAirwayIndex.Size = New System.Drawing.Size(43, 20)
        Me.txtAirwayIndex.TabIndex = 45
        Me.txtAirwayIndex.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Index"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(110, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Airway Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(65, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Label"
        '
        'txtAirwayName
        '
        Me.txtAirwayName.BackColor = System.Drawing.Color.White
        Me.txtAirwayName.Location = New System.Drawing.Point(110, 55)
        Me.txtAirwayName.Name = "txtAirwayName"
        Me.txtAirwayName.Size = New System.Drawing.Size(126, 20)
        Me.txtAirwayName.TabIndex = 43
        '
        'txtAirwayUnique
        '
        Me.txtAirwayUnique.BackColor = System.Drawing.Color.White
        Me.txtAirwayUnique.Location = New System.Drawing.Point(65, 55)
        Me.txtAirwayUnique.Name = "txtAirwayUnique"
        Me.txtAirwayUnique.Size = New System.Drawing.Size(43, 20)
        Me.txtAirwayUnique.TabIndex = 44
        Me.txtAirwayUnique.Text = "1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(12, 392)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(216, 53)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblTemperatureUnits2)
        Me.GroupBox1.Controls.Add(Me.txtSimTempWB)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.lblTemperatureUnits1)
        Me.GroupBox1.Controls.Add(Me.txtSimTempDB)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 83)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(311, 65)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Simulation Air Temperatures"
        '
        'lblTemperatureUnits2
        '
        Me.lblTemperatureUnits2.AutoSize = True
        Me.lblTemperatureUnits2.Location = New System.Drawing.Point(237, 42)
        Me.lblTemperatureUnits2.Name = "lblTemperatureUnits2"
        Me.lblTemperatureUnits2.Size = New System.Drawing.Size(54, 13)
        Me.lblTemperatureUnits2.TabIndex = 53
        Me.lblTemperatureUnits2.Text = "(°F or °C)"
        '
        'txtSimTempWB
        '
        Me.txtSimTempWB.BackColor = System.Drawing.Color.White
        Me.txtSimTempWB.Location = New System.Drawing.Point(161, 38)
        Me.txtSimTempWB.Name = "txtSimTempWB"
        Me.txtSimTempWB.Size = New System.Drawing.Size(70, 20)
        Me.txtSimTempWB.TabIndex = 52
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(158, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Coldest Orient"
        '
        'lblTemperatureUnits1
        '
        Me.lblTemperatureUnits1.AutoSize = True
        Me.lblTemperatureUnits1.Location = New System.Drawing.Point(85, 42)
        Me.lblTemperatureUnits1.Name = "lblTemperatureUnits1"
        Me.lblTemperatureUnits1.Size = New System.Drawing.Size(54, 13)
        Me.lblTemperatureUnits1.TabIndex = 50
        Me.lblTemperatureUnits1.Text = "(°F or °C)"
        '
        'txtSimTempDB
        '
        Me.txtSimTempDB.BackColor = System.Drawing.Color.White
        Me.txtSimTempDB.Location = New System.Drawing.Point(9, 38)
        Me.txtSimTempDB.Name = "txtSimTempDB"
        Me.txtSimTempDB.Size = New System.Drawing.Size(70, 20)
        Me.txtSimTempDB.TabIndex = 49
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Dry Bulb Temp"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtFlywheelPhaseLag)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.lblTemperatureUnits8)
        Me.GroupBox2.Controls.Add(Me.txtFlywheelVarWB)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.lblTemperatureUnits7)
        Me.GroupBox2.Controls.Add(Me.txtFlywheelVarDB)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.lblTemperatureUnits6)
        Me.GroupBox2.Controls.Add(Me.txtFlywheelMinWB)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lblTemperatureUnits5)
        Me.GroupBox2.Controls.Add(Me.txtFlywheelMinDB)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.lblTemperatureUnits4)
        Me.GroupBox2.Controls.Add(Me.txtFlywheelMaxWB)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblTemperatureUnits3)
        Me.GroupBox2.Controls.Add(Me.txtFlywheelMaxDB)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 154)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(311, 217)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Annual Flywheel Effect"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 184)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(111, 13)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "Annual Airway Lag Time"
        '
        'txtFlywheelPhaseLag
        '
        Me.txtFlywheelPhaseLag.BackColor = System.Drawing.Color.White
        Me.txtFlywheelPhaseLag.Location = New System.Drawing.Point(143, 180)
        Me.txtFlywheelPhaseLag.Name = "txtFlywheelPhaseLag"
        Me.txtFlywheelPhaseLag.Size = New System.Drawing.Size(80, 20)
        Me.txtFlywheelPhaseLag.TabIndex = 57
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(227, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "(hr before"
        '
        'lblTemperatureUnits8
        '
        Me.lblTemperatureUnits8.AutoSize = True
        Me.lblTemperatureUnits8.Location = New System.Drawing.Point(227, 165)
        Me.lblTemperatureUnits8.Name = "lblTemperatureUnits8"
        Me.lblTemperatureUnits8.Size = New System.Drawing.Size(54, 13)
        Me.lblTemperatureUnits8.TabIndex = 55
        Me.lblTemperatureUnits8.Text = "(°F or °C)"
        '
        'txtFlywheelVarWB
        '
        Me.txtFlywheelVarWB.BackColor = System.Drawing.Color.White
        Me.txtFlywheelVarWB.Location = New System.Drawing.Point(143, 161)
        Me.txtFlywheelVarWB.Name = "txtFlywheelVarWB"
        Me.txtFlywheelVarWB.Size = New System.Drawing.Size(80, 20)
        Me.txtFlywheelVarWB.TabIndex = 54
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 165)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 13)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "Annual Wet Bulb Variation"
        '
        'lblTemperatureUnits7
        '
        Me.lblTemperatureUnits7.AutoSize = True
        Me.lblTemperatureUnits7.Location = New System.Drawing.Point(227, 137)
        Me.lblTemperatureUnits7.Name = "lblTemperatureUnits7"
        Me.lblTemperatureUnits7.Size = New System.Drawing.Size(54, 13)
        Me.lblTemperatureUnits7.TabIndex = 52
        Me.lblTemperatureUnits7.Text = "(°F or °C)"
        '
        'txtFlywheelVarDB
        '
        Me.txtFlywheelVarDB.BackColor = System.Drawing.Color.White
        Me.txtFlywheelVarDB.Location = New System.Drawing.Point(143, 133)
        Me.txtFlywheelVarDB.Name = "txtFlywheelVarDB"
        Me.txtFlywheelVarDB.Size = New System.Drawing.Size(80, 20)
        Me.txtFlywheelVarDB.TabIndex = 51
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 137)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 13)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Annual Dry Bulb Variation"
        '
        'lblTemperatureUnits6
        '
        Me.lblTemperatureUnits6.AutoSize = True
        Me.lblTemperatureUnits6.Location = New System.Drawing.Point(227, 108)
        Me.lblTemperatureUnits6.Name = "lblTemperatureUnits6"
        Me.lblTemperatureUnits6.Size = New System.Drawing.Size(54, 13)
        Me.lblTemperatureUnits6.TabIndex = 49
        Me.lblTemperatureUnits6.Text = "(°F or °C)"
        '
        'txtFlywheelMinWB
        '
        Me.txtFlywheelMinWB.BackColor = System.Drawing.Color.White
        Me.txtFlywheelMinWB.Location = New System.Drawing.Point(143, 104)
        Me.txtFlywheelMinWB.Name = "txtFlywheelMinWB"
        Me.txtFlywheelMinWB.Size = New System.Drawing.Size(80, 20)
        Me.txtFlywheelMinWB.TabIndex = 48
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 13)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Annual Min Wet Bulb"
        '
        'lblTemperatureUnits5
        '
        Me.lblTemperatureUnits5.AutoSize = True
        Me.lblTemperatureUnits5.Location = New System.Drawing.Point(227, 80)
        Me.lblTemperatureUnits5.Name = "lblTemperatureUnits5"
        Me.lblTemperatureUnits5.Size = New System.Drawing.Size(54, 13)
        Me.lblTemperatureUnits5.TabIndex = 46
        Me.lblTemperatureUnits5.Text = "(°F or °C)"
        '
        'txtFlywheelMinDB
        '
        Me.txtFlywheelMinDB.BackColor = System.Drawing.Color.White
        Me.txtFlywheelMinDB.Location = New System.Drawing.Point(143, 76)
        Me.txtFlywheelMinDB.Name = "txtFlywheelMinDB"
        Me.txtFlywheelMinDB.Size = New System.Drawing.Size(80, 20)
        Me.txtFlywheelMinDB.TabIndex = 45
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Annual Min Dry Bulb"
        '
        'lblTemperatureUnits4
        '
        Me.lblTemperatureUnits4.AutoSize = True
        Me.lblTemperatureUnits4.Location = New System.Drawing.Point(227, 51)
        Me.lblTemperatureUnits4.Name = "lblTemperatureUnits4"
        Me.lblTemperatureUnits4.Size = New System.Drawing.Size(54, 13)
        Me.lblTemperatureUnits4.TabIndex = 43
        Me.lblTemperatureUnits4.Text = "(°F or °C)"
        '
        'txtFlywheelMaxWB
        '
        Me.txtFlywheelMaxWB.BackColor = System.Drawing.Color.White
        Me.txtFlywheelMaxWB.Location = New System.Drawing.Point(143, 47)
        Me.txtFlywheelMaxWB.Name = "txtFlywheelMaxWB"
        Me.txtFlywheelMaxWB.Size = New System.Drawing.Size(80, 20)
        Me.txtFlywheelMaxWB.TabIndex = 42
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Annual Max Wet Bulb"
        '
        'lblTemperatureUnits3
        '
        Me.lblTemperatureUnits3.AutoSize = True
        Me.lblTemperatureUnits3.Location = New System.Drawing.Point(227, 23)
        Me.lblTemperatureUnits3.Name = "lblTemperatureUnits3"
        Me.lblTemperatureUnits3.Size = New System.Drawing.Size(54, 13)
        Me.lblTemperatureUnits3.TabIndex = 40
        Me.lblTemperatureUnits3.Text = "(°F or °C)"
        '
        'txtFlywheelMaxDB
        '
        Me.txtFlywheelMaxDB.BackColor = System.Drawing.Color.White
        Me.txtFlywheelMaxDB.Location = New System.Drawing.Point(143, 19)
        Me.txtFlywheelMaxDB.Name = "txtFlywheelMaxDB"
        Me.txtFlywheelMaxDB.Size = New System.Drawing.Size(80, 20)
        Me.txtFlywheelMaxDB.TabIndex = 39
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 13)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Annual Max Dry Bulb"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(234, 393)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(80, 22)
        Me.btnUpdate.TabIndex = 48
        Me.btnUpdate.Text = "Refresh"
        Me.ToolTip1.SetToolTip(Me.btnUpdate, "Updates data and plots contained within this dialog. Note that the Copy to Clipb" &
        "oard button does NOT refresh the data.")
        '
        'btnCopyToClipboard
        '
        Me.btnCopyToClipboard.Location = New System.Drawing.Point(443, 393)
        Me.btnCopyToClipboard.Name = "btnCopyToClipboard"
        Me.btnCopyToClipboard.Size = New System.Drawing.Size(80, 22)
        Me.btnCopyToClipboard.TabIndex = 49
        Me.btnCopyToClipboard.Text = "Clipboard"
        Me.ToolTip1.SetToolTip(Me.btnCopyToClipboard, "Copies chart, selected tab, into clipboard.")
        '
        'btnImageForm
        '
        Me.btnImageForm.Location = New System.Drawing.Point(335, 393)
        Me.btnImageForm.Name = "btnImageForm"
        Me.btnImageForm.Size = New System.Drawing.Size(80, 22)
        Me.btnImageForm.TabIndex = 55
        Me.btnImageForm.Text = "Image Form"
        '
        'GraphTabs
        '
        Me.GraphTabs.Controls.Add(Me.TabTemperatures)
        Me.GraphTabs.Controls.Add(Me.TabAirflows)
        Me.GraphTabs.Controls.Add(Me.TabHeatAdded)
        Me.GraphTabs.Controls.Add(Me.TabFuel)
        Me.GraphTabs.Controls.Add(Me.TabCoolerCost)
        Me.GraphTabs.Controls.Add(Me.TabEnergyContent)
        Me.GraphTabs.Location = New System.Drawing.Point(329, 7)
        Me.GraphTabs.Name = "GraphTabs"
        Me.GraphTabs.SelectedIndex = 0
        Me.GraphTabs.Size = New System.Drawing.Size(411, 380)
        Me.GraphTabs.TabIndex = 56
        '
        'TabTemperatures
        '
        Me.TabTemperatures.Controls.Add(Me.ChartAnnTemp)
        Me.TabTemperatures.Location = New System.Drawing.Point(4, 22)
        Me.TabTemperatures.Name = "TabTemperatures"
        Me.TabTemperatures.Padding = New System.Windows.Forms.Padding(3)
        Me.TabTemperatures.Size = New System.Drawing.Size(403, 354)
        Me.TabTemperatures.TabIndex = 0
        Me.TabTemperatures.Text = "DB & WB Temperatures"
        Me.TabTemperatures.UseVisualStyleBackColor = True
        '
        'TabAirflows
        '
        Me.TabAirflows.Controls.Add(Me.ChartAnnAirflow)
        Me.TabAirflows.Location = New System.Drawing.Point(4, 22)
        Me.TabAirflows.Name = "TabAirflows"
        Me.TabAirflows.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAirflows.Size = New System.Drawing.Size(403, 354)
        Me.TabAirflows.TabIndex = 1
        Me.TabAirflows.Text = "Airflows"
        Me.TabAirflows.UseVisualStyleBackColor = True
        '
        'TabHeatAdded
        '
        Me.TabHeatAdded.Controls.Add(Me.ChartAnnHeatAdded)
        Me.TabHeatAdded.Location = New System.Drawing.Point(4, 22)
        Me.TabHeatAdded.Name = "TabHeatAdded"
        Me.TabHeatAdded.Padding = New System.Windows.Forms.Padding(3)
        Me.TabHeatAdded.Size = New System.Drawing.Size(403, 354)
        Me.TabHeatAdded.TabIndex = 2
        Me.TabHeatAdded.Text = "Heat Added"
        Me.TabHeatAdded.UseVisualStyleBackColor = True
        '
        'ChartAnnTemp
        '
        Me.ChartAnnTemp.Location = New System.Drawing.Point(3, 6)
        Me.ChartAnnTemp.Name = "ChartAnnTemp"
        Me.ChartAnnTemp.Size = New System.Drawing.Size(393, 362)
        Me.ChartAnnTemp.TabIndex = 0
        Me.ChartAnnTemp.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.ChartAnnTemp.Legends.Add(New System.Windows.Forms.DataVisualization.Charting.Legend("Legend1"))
        Me.ChartAnnTemp.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Dry Bulb") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartAnnTemp.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Wet Bulb") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        '
        'ChartAnnAirflow
        '
        Me.ChartAnnAirflow.Location = New System.Drawing.Point(3, 6)
        Me.ChartAnnAirflow.Name = "ChartAnnAirflow"
        Me.ChartAnnAirflow.Size = New System.Drawing.Size(393, 362)
        Me.ChartAnnAirflow.TabIndex = 0
        Me.ChartAnnAirflow.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.ChartAnnAirflow.Legends.Add(New System.Windows.Forms.DataVisualization.Charting.Legend("Legend1"))
        Me.ChartAnnAirflow.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Airflow") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        '
        'ChartAnnHeatAdded
        '
        Me.ChartAnnHeatAdded.Location = New System.Drawing.Point(3, 6)
        Me.ChartAnnHeatAdded.Name = "ChartAnnHeatAdded"
        Me.ChartAnnHeatAdded.Size = New System.Drawing.Size(393, 362)
        Me.ChartAnnHeatAdded.TabIndex = 0
        Me.ChartAnnHeatAdded.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.ChartAnnHeatAdded.Legends.Add(New System.Windows.Forms.DataVisualization.Charting.Legend("Legend1"))
        Me.ChartAnnHeatAdded.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Mass Flow Rate") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartAnnHeatAdded.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Heat Added") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartAnnHeatAdded.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("WBT") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        '
        'TabFuel
        '
        Me.TabFuel.Controls.Add(Me.ChartAnnFuel)
        Me.TabFuel.Location = New System.Drawing.Point(4, 22)
        Me.TabFuel.Name = "TabFuel"
        Me.TabFuel.Size = New System.Drawing.Size(403, 354)
        Me.TabFuel.TabIndex = 5
        Me.TabFuel.Text = "Fuel"
        Me.TabFuel.UseVisualStyleBackColor = True
        '
        'ChartAnnFuel
        '
        Me.ChartAnnFuel.Location = New System.Drawing.Point(4, 6)
        Me.ChartAnnFuel.Name = "ChartAnnFuel"
        Me.ChartAnnFuel.Size = New System.Drawing.Size(393, 362)
        Me.ChartAnnFuel.TabIndex = 0
        Me.ChartAnnFuel.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.ChartAnnFuel.Legends.Add(New System.Windows.Forms.DataVisualization.Charting.Legend("Legend1"))
        Me.ChartAnnFuel.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Net Fuel") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartAnnFuel.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Exhaust Waste") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartAnnFuel.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Total Fuel") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        '
        'TabCoolerCost
        '
        Me.TabCoolerCost.Controls.Add(Me.ChartAnnCoolerCost)
        Me.TabCoolerCost.Location = New System.Drawing.Point(4, 22)
        Me.TabCoolerCost.Name = "TabCoolerCost"
        Me.TabCoolerCost.Size = New System.Drawing.Size(403, 354)
        Me.TabCoolerCost.TabIndex = 4
        Me.TabCoolerCost.Text = "Cooler Costs"
        Me.TabCoolerCost.UseVisualStyleBackColor = True
        '
        'ChartAnnCoolerCost
        '
        Me.ChartAnnCoolerCost.Location = New System.Drawing.Point(4, 6)
        Me.ChartAnnCoolerCost.Name = "ChartAnnCoolerCost"
        Me.ChartAnnCoolerCost.Size = New System.Drawing.Size(393, 362)
        Me.ChartAnnCoolerCost.TabIndex = 0
        Me.ChartAnnCoolerCost.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.ChartAnnCoolerCost.Legends.Add(New System.Windows.Forms.DataVisualization.Charting.Legend("Legend1"))
        Me.ChartAnnCoolerCost.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Initial Cost") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartAnnCoolerCost.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Electric Cost") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartAnnCoolerCost.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Total Cost") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        '
        'TabEnergyContent
        '
        Me.TabEnergyContent.Controls.Add(Me.ChartEnergyContent)
        Me.TabEnergyContent.Location = New System.Drawing.Point(4, 22)
        Me.TabEnergyContent.Name = "TabEnergyContent"
        Me.TabEnergyContent.Size = New System.Drawing.Size(403, 354)
        Me.TabEnergyContent.TabIndex = 3
        Me.TabEnergyContent.Text = "Energy Content"
        Me.TabEnergyContent.UseVisualStyleBackColor = True
        '
        'ChartEnergyContent
        '
        Me.ChartEnergyContent.Location = New System.Drawing.Point(4, 6)
        Me.ChartEnergyContent.Name = "ChartEnergyContent"
        Me.ChartEnergyContent.Size = New System.Drawing.Size(393, 362)
        Me.ChartEnergyContent.TabIndex = 0
        Me.ChartEnergyContent.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.ChartEnergyContent.Legends.Add(New System.Windows.Forms.DataVisualization.Charting.Legend("Legend1"))
        Me.ChartEnergyContent.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Wall Energy") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartEnergyContent.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Water Energy") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartEnergyContent.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Moisture Energy") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        Me.ChartEnergyContent.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Total Heat Added") With {.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line, .ChartArea = "ChartArea1", .Legend = "Legend1"})
        '
        'dlgAnnualFlywheelResults
        '
        Me.AcceptButton = Me.btnUpdate
        Me.ClientSize = New System.Drawing.Size(750, 425)
        Me.Controls.Add(Me.GraphTabs)
        Me.Controls.Add(Me.btnImageForm)
        Me.Controls.Add(Me.btnCopyToClipboard)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtAirwayIndex)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtAirwayName)
        Me.Controls.Add(Me.txtAirwayUnique)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "dlgAnnualFlywheelResults"
        Me.Text = "Annual Flywheel Effect Result - ALUS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GraphTabs.ResumeLayout(False)
        Me.TabTemperatures.ResumeLayout(False)
        Me.TabAirflows.ResumeLayout(False)
        Me.TabHeatAdded.ResumeLayout(False)
        CType(Me.ChartAnnTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartAnnAirflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartAnnHeatAdded, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFuel.ResumeLayout(False)
        CType(Me.ChartAnnFuel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCoolerCost.ResumeLayout(False)
        CType(Me.ChartAnnCoolerCost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabEnergyContent.ResumeLayout(False)
        CType(Me.ChartEnergyContent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnClose As Button
    Friend WithEvents txtAirwayIndex As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtAirwayName As TextBox
    Friend WithEvents txtAirwayUnique As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblTemperatureUnits2 As Label
    Friend WithEvents txtSimTempWB As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents lblTemperatureUnits1 As Label
    Friend WithEvents txtSimTempDB As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtFlywheelPhaseLag As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents lblTemperatureUnits8 As Label
    Friend WithEvents txtFlywheelVarWB As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents lblTemperatureUnits7 As Label
    Friend WithEvents txtFlywheelVarDB As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents lblTemperatureUnits6 As Label
    Friend WithEvents txtFlywheelMinWB As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents lblTemperatureUnits5 As Label
    Friend WithEvents txtFlywheelMinDB As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents lblTemperatureUnits4 As Label
    Friend WithEvents txtFlywheelMaxWB As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents lblTemperatureUnits3 As Label
    Friend WithEvents txtFlywheelMaxDB As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents btnUpdate As Button
    Friend WithEvents btnCopyToClipboard As Button
    Friend WithEvents btnImageForm As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents GraphTabs As TabControl
    Friend WithEvents TabTemperatures As TabPage
    Friend WithEvents TabAirflows As TabPage
    Friend WithEvents TabHeatAdded As TabPage
    Friend WithEvents ChartAnnTemp As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartAnnAirflow As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartAnnHeatAdded As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabFuel As TabPage
    Friend WithEvents ChartAnnFuel As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabCoolerCost As TabPage
    Friend WithEvents ChartAnnCoolerCost As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabEnergyContent As TabPage
    Friend WithEvents ChartEnergyContent As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
