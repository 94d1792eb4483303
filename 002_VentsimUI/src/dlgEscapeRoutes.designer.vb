<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEscapeRoutes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.EscapePathDetailControl1 = New VentsimUI.EscapePathDetailControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TransparentDisplay = New System.Windows.Forms.RadioButton()
        Me.HighlightDisplay = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OriginPoints = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnShowLimits = New System.Windows.Forms.Button()
        Me.btnSetWBT = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnShowCO = New System.Windows.Forms.Button()
        Me.ChkRecommended = New System.Windows.Forms.CheckBox()
        Me.chkRefuge = New System.Windows.Forms.CheckBox()
        Me.chkSurface = New System.Windows.Forms.CheckBox()
        Me.EscapeToFilter = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.chkFlashingEnds = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ChartInfo_SegmentCount = New System.Windows.Forms.Label()
        Me.ChartInfo_MinVisibility = New System.Windows.Forms.Label()
        Me.ChartInfo_AboveSTEL = New System.Windows.Forms.Label()
        Me.ChartInfo_AboveTWA = New System.Windows.Forms.Label()
        Me.ChartInfo_COMax = New System.Windows.Forms.Label()
        Me.ChartInfo_TotalDistance = New System.Windows.Forms.Label()
        Me.ChartInfo_TimeClimbing = New System.Windows.Forms.Label()
        Me.ChartInfo_TimeWalking = New System.Windows.Forms.Label()
        Me.ChartInfo_TotalTime = New System.Windows.Forms.Label()
        Me.ChartInfo_PathNumber = New System.Windows.Forms.Label()
        Me.ChartInfo_DestinationName = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ChartInfo_TWA8Hours = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.chkSpreadSheetView = New System.Windows.Forms.CheckBox()
        Me.btnViewSelectedTable = New System.Windows.Forms.Button()
        Me.btnViewSelectedChart = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ChartsPanel = New System.Windows.Forms.Panel()
        Me.ChartSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.EscapePathChartControl1 = New VentsimUI.EscapePathChartControl()
        Me.EscapePathChartControl2 = New VentsimUI.EscapePathChartControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rbtnNoThoroughfare = New System.Windows.Forms.RadioButton()
        Me.EscapeToFilterText = New System.Windows.Forms.TextBox()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.ChartsPanel.SuspendLayout()
        CType(Me.ChartSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChartSplitContainer.Panel1.SuspendLayout()
        Me.ChartSplitContainer.Panel2.SuspendLayout()
        Me.ChartSplitContainer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 1072)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(941, 30)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(941, 1072)
        Me.TabControl1.TabIndex = 12
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(12, 25)
        Me.ToolStripStatusLabel1.Text = "-"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.ChartsPanel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(933, 1043)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Elevation vs Distance"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.EscapePathDetailControl1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TransparentDisplay)
        Me.TabPage1.Controls.Add(Me.HighlightDisplay)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.OriginPoints)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.btnShowLimits)
        Me.TabPage1.Controls.Add(Me.btnSetWBT)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.btnShowCO)
        Me.TabPage1.Controls.Add(Me.ChkRecommended)
        Me.TabPage1.Controls.Add(Me.chkRefuge)
        Me.TabPage1.Controls.Add(Me.chkSurface)
        Me.TabPage1.Controls.Add(Me.EscapeToFilterText)
        Me.TabPage1.Controls.Add(Me.EscapeToFilter)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(933, 1043)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Escape Path Detail"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'EscapePathDetailControl1
        '
        Me.EscapePathDetailControl1.Location = New System.Drawing.Point(29, 259)
        Me.EscapePathDetailControl1.Name = "EscapePathDetailControl1"
        Me.EscapePathDetailControl1.Size = New System.Drawing.Size(821, 737)
        Me.EscapePathDetailControl1.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 205)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 17)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Path View Selection:"
        '
        'TransparentDisplay
        '
        Me.TransparentDisplay.AutoSize = True
        Me.TransparentDisplay.Checked = True
        Me.TransparentDisplay.Location = New System.Drawing.Point(300, 199)
        Me.TransparentDisplay.Name = "TransparentDisplay"
        Me.TransparentDisplay.Size = New System.Drawing.Size(268, 24)
        Me.TransparentDisplay.TabIndex = 20
        Me.TransparentDisplay.TabStop = True
        Me.TransparentDisplay.Text = "Transparent (Others Hidden)"
        Me.ToolTip1.SetToolTip(Me.TransparentDisplay, "Highlights the selected path to the current selected destination, while hiding al" &
                "l remaining objects.")
        Me.TransparentDisplay.UseVisualStyleBackColor = True
        '
        'HighlightDisplay
        '
        Me.HighlightDisplay.AutoSize = True
        Me.HighlightDisplay.Location = New System.Drawing.Point(181, 199)
        Me.HighlightDisplay.Name = "HighlightDisplay"
        Me.HighlightDisplay.Size = New System.Drawing.Size(109, 24)
        Me.HighlightDisplay.TabIndex = 19
        Me.HighlightDisplay.Text = "Highlight"
        Me.ToolTip1.SetToolTip(Me.HighlightDisplay, "Shows the selected escape path among the full set of drive.")
        Me.HighlightDisplay.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 166)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 17)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Select Origin Point:"
        '
        'OriginPoints
        '
        Me.OriginPoints.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OriginPoints.FormattingEnabled = True
        Me.OriginPoints.Location = New System.Drawing.Point(181, 163)
        Me.OriginPoints.Name = "OriginPoints"
        Me.OriginPoints.Size = New System.Drawing.Size(514, 26)
        Me.OriginPoints.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(345, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(495, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Select Options indicating feature or values you wish to view on escape paths."
        '
        'btnShowLimits
        '
        Me.btnShowLimits.Location = New System.Drawing.Point(299, 166)
        Me.btnShowLimits.Name = "btnShowLimits"
        Me.btnShowLimits.Size = New System.Drawing.Size(176, 27)
        Me.btnShowLimits.TabIndex = 29
        Me.btnShowLimits.Text = "Show Selected Limits"
        Me.btnShowLimits.UseVisualStyleBackColor = True
        '
        'btnSetWBT
        '
        Me.btnSetWBT.Location = New System.Drawing.Point(519, 135)
        Me.btnSetWBT.Name = "btnSetWBT"
        Me.btnSetWBT.Size = New System.Drawing.Size(124, 27)
        Me.btnSetWBT.TabIndex = 28
        Me.btnSetWBT.Text = "Set Attributes"
        Me.btnSetWBT.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 17)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Select Options to Display:"
        '
        'btnShowCO
        '
        Me.btnShowCO.Location = New System.Drawing.Point(655, 129)
        Me.btnShowCO.Name = "btnShowCO"
        Me.btnShowCO.Size = New System.Drawing.Size(124, 27)
        Me.btnShowCO.TabIndex = 27
        Me.btnShowCO.Text = "Show CO"
        Me.btnShowCO.UseVisualStyleBackColor = True
        '
        'ChkRecommended
        '
        Me.ChkRecommended.AutoSize = True
        Me.ChkRecommended.Location = New System.Drawing.Point(181, 69)
        Me.ChkRecommended.Name = "ChkRecommended"
        Me.ChkRecommended.Size = New System.Drawing.Size(129, 24)
        Me.ChkRecommended.TabIndex = 23
        Me.ChkRecommended.Text = "Recommend"
        Me.ChkRecommended.UseVisualStyleBackColor = True
        '
        'chkRefuge
        '
        Me.chkRefuge.AutoSize = True
        Me.chkRefuge.Location = New System.Drawing.Point(181, 95)
        Me.chkRefuge.Name = "chkRefuge"
        Me.chkRefuge.Size = New System.Drawing.Size(145, 24)
        Me.chkRefuge.TabIndex = 24
        Me.chkRefuge.Text = "Refuge Area"
        Me.chkRefuge.UseVisualStyleBackColor = True
        '
        'chkSurface
        '
        Me.chkSurface.AutoSize = True
        Me.chkSurface.Location = New System.Drawing.Point(348, 95)
        Me.chkSurface.Name = "chkSurface"
        Me.chkSurface.Size = New System.Drawing.Size(261, 24)
        Me.chkSurface.TabIndex = 25
        Me.chkSurface.Text = "Surface/Intercept Point"
        Me.chkSurface.UseVisualStyleBackColor = True
        '
        'EscapeToFilter
        '
        Me.EscapeToFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EscapeToFilter.FormattingEnabled = True
        Me.EscapeToFilter.Location = New System.Drawing.Point(426, 26)
        Me.EscapeToFilter.Name = "EscapeToFilter"
        Me.EscapeToFilter.Size = New System.Drawing.Size(526, 26)
        Me.EscapeToFilter.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(395, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Only display immediate emergency routes to selected destination:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.chkFlashingEnds)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.ChartInfo_SegmentCount)
        Me.Panel3.Controls.Add(Me.ChartInfo_MinVisibility)
        Me.Panel3.Controls.Add(Me.ChartInfo_AboveSTEL)
        Me.Panel3.Controls.Add(Me.ChartInfo_AboveTWA)
        Me.Panel3.Controls.Add(Me.ChartInfo_COMax)
        Me.Panel3.Controls.Add(Me.ChartInfo_TotalDistance)
        Me.Panel3.Controls.Add(Me.ChartInfo_TimeClimbing)
        Me.Panel3.Controls.Add(Me.ChartInfo_TimeWalking)
        Me.Panel3.Controls.Add(Me.ChartInfo_TotalTime)
        Me.Panel3.Controls.Add(Me.ChartInfo_PathNumber)
        Me.Panel3.Controls.Add(Me.ChartInfo_DestinationName)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(229, 366)
        Me.Panel3.TabIndex = 0
        '
        'chkFlashingEnds
        '
        Me.chkFlashingEnds.AutoSize = True
        Me.chkFlashingEnds.Location = New System.Drawing.Point(140, 291)
        Me.chkFlashingEnds.Name = "chkFlashingEnds"
        Me.chkFlashingEnds.Size = New System.Drawing.Size(123, 24)
        Me.chkFlashingEnds.TabIndex = 35
        Me.chkFlashingEnds.Text = "Show Path"
        Me.ToolTip1.SetToolTip(Me.chkFlashingEnds, "Clicking this button toggles the movement of the movement indicator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "So if 10 paths are shown both diplaying forward and reverse " &
                "and 45 segments in length, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then this should be updated 900 times every second with a timer ")
        Me.chkFlashingEnds.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(29, 179)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(178, 17)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Min Time To CO or CH4:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(71, 204)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 17)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Above Time Limits:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(115, 229)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 17)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Above STEL:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(118, 254)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Above TWA:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(137, 154)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 17)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "CO max :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(73, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(134, 17)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Time Climbing Ups:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(78, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 17)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Time Walking Time:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(134, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 17)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Total Time:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(77, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 17)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Total Travel Length:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(123, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 17)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Segment(s):"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(115, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "# of Paths for "
        '
        'ChartInfo_SegmentCount
        '
        Me.ChartInfo_SegmentCount.Location = New System.Drawing.Point(209, 29)
        Me.ChartInfo_SegmentCount.Name = "ChartInfo_SegmentCount"
        Me.ChartInfo_SegmentCount.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_SegmentCount.TabIndex = 1
        '
        'ChartInfo_MinVisibility
        '
        Me.ChartInfo_MinVisibility.Location = New System.Drawing.Point(209, 179)
        Me.ChartInfo_MinVisibility.Name = "ChartInfo_MinVisibility"
        Me.ChartInfo_MinVisibility.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_MinVisibility.TabIndex = 2
        '
        'ChartInfo_AboveSTEL
        '
        Me.ChartInfo_AboveSTEL.Location = New System.Drawing.Point(209, 229)
        Me.ChartInfo_AboveSTEL.Name = "ChartInfo_AboveSTEL"
        Me.ChartInfo_AboveSTEL.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_AboveSTEL.TabIndex = 5
        '
        'ChartInfo_AboveTWA
        '
        Me.ChartInfo_AboveTWA.Location = New System.Drawing.Point(209, 254)
        Me.ChartInfo_AboveTWA.Name = "ChartInfo_AboveTWA"
        Me.ChartInfo_AboveTWA.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_AboveTWA.TabIndex = 6
        '
        'ChartInfo_COMax
        '
        Me.ChartInfo_COMax.Location = New System.Drawing.Point(209, 154)
        Me.ChartInfo_COMax.Name = "ChartInfo_COMax"
        Me.ChartInfo_COMax.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_COMax.TabIndex = 3
        '
        'ChartInfo_TotalDistance
        '
        Me.ChartInfo_TotalDistance.Location = New System.Drawing.Point(209, 54)
        Me.ChartInfo_TotalDistance.Name = "ChartInfo_TotalDistance"
        Me.ChartInfo_TotalDistance.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_TotalDistance.TabIndex = 7
        '
        'ChartInfo_TimeClimbing
        '
        Me.ChartInfo_TimeClimbing.Location = New System.Drawing.Point(209, 129)
        Me.ChartInfo_TimeClimbing.Name = "ChartInfo_TimeClimbing"
        Me.ChartInfo_TimeClimbing.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_TimeClimbing.TabIndex = 4
        '
        'ChartInfo_TimeWalking
        '
        Me.ChartInfo_TimeWalking.Location = New System.Drawing.Point(209, 104)
        Me.ChartInfo_TimeWalking.Name = "ChartInfo_TimeWalking"
        Me.ChartInfo_TimeWalking.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_TimeWalking.TabIndex = 8
        '
        'ChartInfo_TotalTime
        '
        Me.ChartInfo_TotalTime.Location = New System.Drawing.Point(209, 79)
        Me.ChartInfo_TotalTime.Name = "ChartInfo_TotalTime"
        Me.ChartInfo_TotalTime.Size = New System.Drawing.Size(274, 17)
        Me.ChartInfo_TotalTime.TabIndex = 6
        '
        'ChartInfo_PathNumber
        '
        Me.ChartInfo_PathNumber.Location = New System.Drawing.Point(369, 3)
        Me.ChartInfo_PathNumber.Name = "ChartInfo_PathNumber"
        Me.ChartInfo_PathNumber.Size = New System.Drawing.Size(46, 17)
        Me.ChartInfo_PathNumber.TabIndex = 5
        '
        'ChartInfo_DestinationName
        '
        Me.ChartInfo_DestinationName.Location = New System.Drawing.Point(209, 3)
        Me.ChartInfo_DestinationName.Name = "ChartInfo_DestinationName"
        Me.ChartInfo_DestinationName.Size = New System.Drawing.Size(154, 17)
        Me.ChartInfo_DestinationName.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(24, 279)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(183, 17)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Displayed Path Attributes:"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ChartInfo_TWA8Hours)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.chkSpreadSheetView)
        Me.Panel4.Controls.Add(Me.btnViewSelectedTable)
        Me.Panel4.Controls.Add(Me.btnViewSelectedChart)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(3, 577)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(927, 463)
        Me.Panel4.TabIndex = 1
        '
        'ChartInfo_TWA8Hours
        '
        Me.ChartInfo_TWA8Hours.Location = New System.Drawing.Point(209, 404)
        Me.ChartInfo_TWA8Hours.Name = "ChartInfo_TWA8Hours"
        Me.ChartInfo_TWA8Hours.Size = New System.Drawing.Size(155, 17)
        Me.ChartInfo_TWA8Hours.TabIndex = 34
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Location = New System.Drawing.Point(4, 404)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(199, 36)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "FEC Join Point (m):"
        '
        'chkSpreadSheetView
        '
        Me.chkSpreadSheetView.AutoSize = True
        Me.chkSpreadSheetView.Location = New System.Drawing.Point(534, 16)
        Me.chkSpreadSheetView.Name = "chkSpreadSheetView"
        Me.chkSpreadSheetView.Size = New System.Drawing.Size(179, 24)
        Me.chkSpreadSheetView.TabIndex = 32
        Me.chkSpreadSheetView.Text = "Spreadsheet View"
        Me.chkSpreadSheetView.UseVisualStyleBackColor = True
        '
        'btnViewSelectedTable
        '
        Me.btnViewSelectedTable.Location = New System.Drawing.Point(707, 12)
        Me.btnViewSelectedTable.Name = "btnViewSelectedTable"
        Me.btnViewSelectedTable.Size = New System.Drawing.Size(202, 30)
        Me.btnViewSelectedTable.TabIndex = 31
        Me.btnViewSelectedTable.Text = "Table View Selected Path"
        Me.btnViewSelectedTable.UseVisualStyleBackColor = True
        '
        'btnViewSelectedChart
        '
        Me.btnViewSelectedChart.Location = New System.Drawing.Point(451, 12)
        Me.btnViewSelectedChart.Name = "btnViewSelectedChart"
        Me.btnViewSelectedChart.Size = New System.Drawing.Size(77, 30)
        Me.btnViewSelectedChart.TabIndex = 30
        Me.btnViewSelectedChart.Text = "Refresh"
        Me.btnViewSelectedChart.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Location = New System.Drawing.Point(4, 458)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(225, 23)
        Me.Label18.TabIndex = 14
        '
        'ChartsPanel
        '
        Me.ChartsPanel.Controls.Add(Me.ChartSplitContainer)
        Me.ChartsPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ChartsPanel.Location = New System.Drawing.Point(3, 3)
        Me.ChartsPanel.Name = "ChartsPanel"
        Me.ChartsPanel.Size = New System.Drawing.Size(927, 575)
        Me.ChartsPanel.TabIndex = 0
        '
        'ChartSplitContainer
        '
        Me.ChartSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.ChartSplitContainer.Name = "ChartSplitContainer"
        Me.ChartSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'ChartSplitContainer.Panel1
        '
        Me.ChartSplitContainer.Panel1.Controls.Add(Me.EscapePathChartControl1)
        '
        'ChartSplitContainer.Panel2
        '
        Me.ChartSplitContainer.Panel2.Controls.Add(Me.EscapePathChartControl2)
        Me.ChartSplitContainer.Size = New System.Drawing.Size(927, 575)
        Me.ChartSplitContainer.SplitterDistance = 243
        Me.ChartSplitContainer.TabIndex = 1
        '
        'EscapePathChartControl1
        '
        Me.EscapePathChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EscapePathChartControl1.Location = New System.Drawing.Point(0, 0)
        Me.EscapePathChartControl1.Name = "EscapePathChartControl1"
        Me.EscapePathChartControl1.Size = New System.Drawing.Size(927, 243)
        Me.EscapePathChartControl1.TabIndex = 0
        '
        'EscapePathChartControl2
        '
        Me.EscapePathChartControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EscapePathChartControl2.Location = New System.Drawing.Point(0, 0)
        Me.EscapePathChartControl2.Name = "EscapePathChartControl2"
        Me.EscapePathChartControl2.Size = New System.Drawing.Size(927, 328)
        Me.EscapePathChartControl2.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbtnNoThoroughfare)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(927, 30)
        Me.Panel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.EscapeToFilterText)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(927, 36)
        Me.Panel2.TabIndex = 3
        '
        'rbtnNoThoroughfare
        '
        Me.rbtnNoThoroughfare.AutoSize = True
        Me.rbtnNoThoroughfare.Location = New System.Drawing.Point(2, 3)
        Me.rbtnNoThoroughfare.Name = "rbtnNoThoroughfare"
        Me.rbtnNoThoroughfare.Size = New System.Drawing.Size(251, 24)
        Me.rbtnNoThoroughfare.TabIndex = 38
        Me.rbtnNoThoroughfare.Text = "Join Points Excluded"
        Me.rbtnNoThoroughfare.UseVisualStyleBackColor = True
        '
        'EscapeToFilterText
        '
        Me.EscapeToFilterText.Location = New System.Drawing.Point(2, 5)
        Me.EscapeToFilterText.MaxLength = 1000
        Me.EscapeToFilterText.Name = "EscapeToFilterText"
        Me.EscapeToFilterText.Size = New System.Drawing.Size(922, 25)
        Me.EscapeToFilterText.TabIndex = 26
        '
        'dlgEscapeRoutes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(941, 1102)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "dlgEscapeRoutes"
        Me.Text = "Escape Routes"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ChartsPanel.ResumeLayout(False)
        Me.ChartSplitContainer.Panel1.ResumeLayout(False)
        Me.ChartSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.ChartSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChartSplitContainer.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents EscapePathDetailControl1 As EscapePathDetailControl
    Friend WithEvents Label1 As Label
    Friend WithEvents TransparentDisplay As RadioButton
    Friend WithEvents HighlightDisplay As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents OriginPoints As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents btnShowLimits As Button
    Friend WithEvents btnSetWBT As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents btnShowCO As Button
    Friend WithEvents ChkRecommended As CheckBox
    Friend WithEvents chkRefuge As CheckBox
    Friend WithEvents chkSurface As CheckBox
    Friend WithEvents EscapeToFilter As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents chkFlashingEnds As CheckBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents ChartInfo_SegmentCount As Label
    Friend WithEvents ChartInfo_MinVisibility As Label
    Friend WithEvents ChartInfo_AboveSTEL As Label
    Friend WithEvents ChartInfo_AboveTWA As Label
    Friend WithEvents ChartInfo_COMax As Label
    Friend WithEvents ChartInfo_TotalDistance As Label
    Friend WithEvents ChartInfo_TimeClimbing As Label
    Friend WithEvents ChartInfo_TimeWalking As Label
    Friend WithEvents ChartInfo_TotalTime As Label
    Friend WithEvents ChartInfo_PathNumber As Label
    Friend WithEvents ChartInfo_DestinationName As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents ChartInfo_TWA8Hours As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents chkSpreadSheetView As CheckBox
    Friend WithEvents btnViewSelectedTable As Button
    Friend WithEvents btnViewSelectedChart As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents ChartsPanel As Panel
    Friend WithEvents ChartSplitContainer As SplitContainer
    Friend WithEvents EscapePathChartControl1 As EscapePathChartControl
    Friend WithEvents EscapePathChartControl2 As EscapePathChartControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents rbtnNoThoroughfare As RadioButton
    Friend WithEvents EscapeToFilterText As TextBox
End Class
