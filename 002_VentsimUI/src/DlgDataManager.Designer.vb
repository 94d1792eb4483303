<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgDataManager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgDataManager))
        Me.TrackTransparency = New System.Windows.Forms.TrackBar()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.mnuScaleReset = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.displayTabs = New System.Windows.Forms.TabControl()
        Me.tbColour = New System.Windows.Forms.TabPage()
        Me.btnInvert = New System.Windows.Forms.Button()
        Me.btnResetLog = New System.Windows.Forms.Button()
        Me.LblUnitColour2 = New System.Windows.Forms.Label()
        Me.chkHideRange = New System.Windows.Forms.CheckBox()
        Me.btnResetLinear = New System.Windows.Forms.Button()
        Me.TxtCl0 = New System.Windows.Forms.TextBox()
        Me.TxtCl1 = New System.Windows.Forms.TextBox()
        Me.TxtCl5 = New System.Windows.Forms.TextBox()
        Me.TxtCl2 = New System.Windows.Forms.TextBox()
        Me.TxtCl4 = New System.Windows.Forms.TextBox()
        Me.TxtCl3 = New System.Windows.Forms.TextBox()
        Me.LblCl00 = New System.Windows.Forms.Label()
        Me.LblCL6 = New System.Windows.Forms.Label()
        Me.But0 = New System.Windows.Forms.PictureBox()
        Me.But06 = New System.Windows.Forms.PictureBox()
        Me.LblCl0 = New System.Windows.Forms.Label()
        Me.LblCl1 = New System.Windows.Forms.Label()
        Me.LblCl2 = New System.Windows.Forms.Label()
        Me.LblCl3 = New System.Windows.Forms.Label()
        Me.LblCl4 = New System.Windows.Forms.Label()
        Me.LblCl5 = New System.Windows.Forms.Label()
        Me.But05 = New System.Windows.Forms.PictureBox()
        Me.But04 = New System.Windows.Forms.PictureBox()
        Me.But03 = New System.Windows.Forms.PictureBox()
        Me.But02 = New System.Windows.Forms.PictureBox()
        Me.But01 = New System.Windows.Forms.PictureBox()
        Me.But00 = New System.Windows.Forms.PictureBox()
        Me.trackRange = New VentsimUI.DoubleTrackBar()
        Me.tbLevels = New System.Windows.Forms.TabPage()
        Me.btnLevelOff = New System.Windows.Forms.Button()
        Me.btnLevelOn = New System.Windows.Forms.Button()
        Me.btnLevelAirType = New System.Windows.Forms.Button()
        Me.FlowLevels = New System.Windows.Forms.FlowLayoutPanel()
        Me.tlbAirtype = New System.Windows.Forms.TabPage()
        Me.btnAirTypeOff = New System.Windows.Forms.Button()
        Me.btnAirTypeOn = New System.Windows.Forms.Button()
        Me.btnAirTypeColour = New System.Windows.Forms.Button()
        Me.FlowAirType = New System.Windows.Forms.FlowLayoutPanel()
        Me.tbLayerP = New System.Windows.Forms.TabPage()
        Me.btnPLayerOff = New System.Windows.Forms.Button()
        Me.btnPLayerOn = New System.Windows.Forms.Button()
        Me.btnPLayerColour = New System.Windows.Forms.Button()
        Me.FlowPrimaryLayer = New System.Windows.Forms.FlowLayoutPanel()
        Me.tbLayerS = New System.Windows.Forms.TabPage()
        Me.btnSLayerOff = New System.Windows.Forms.Button()
        Me.btnSLayerOn = New System.Windows.Forms.Button()
        Me.btnSLayerColour = New System.Windows.Forms.Button()
        Me.FlowSecondaryLayer = New System.Windows.Forms.FlowLayoutPanel()
        Me.tblRef = New System.Windows.Forms.TabPage()
        Me.SmoothProgressBar1 = New VentsimUI.SmoothProgressBar()
        Me.btnRefLayerOff = New System.Windows.Forms.Button()
        Me.btnRefLayerOn = New System.Windows.Forms.Button()
        Me.btnRefAdd = New System.Windows.Forms.Button()
        Me.RefList = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tblScale = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.TrackBarIconSize = New System.Windows.Forms.TrackBar()
        Me.TrackBarGraphSize = New System.Windows.Forms.TrackBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TrackTextSize = New System.Windows.Forms.TrackBar()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.pic6 = New System.Windows.Forms.PictureBox()
        Me.TrackTextDensity = New System.Windows.Forms.TrackBar()
        Me.pic5 = New System.Windows.Forms.PictureBox()
        Me.TrackTextBox = New System.Windows.Forms.TrackBar()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.TrackMessBox = New System.Windows.Forms.TrackBar()
        Me.lblDataName = New System.Windows.Forms.Label()
        Me.btnLevelDataColor = New System.Windows.Forms.Button()
        Me.btnAirTypeColorData = New System.Windows.Forms.Button()
        Me.btnPrimaryLayerColorData = New System.Windows.Forms.Button()
        Me.btnSecondaryLayerColorData = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnLevelColorUndo = New System.Windows.Forms.Button()
        Me.btnAirTypeColorUndo = New System.Windows.Forms.Button()
        Me.btnPrimaryColorUndo = New System.Windows.Forms.Button()
        Me.btnSecondaryColorUndo = New System.Windows.Forms.Button()
        Me.btnColourBlocking = New System.Windows.Forms.Button()
        CType(Me.TrackTransparency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.SuspendLayout()
        Me.mnuScaleReset.SuspendLayout()
        Me.displayTabs.SuspendLayout()
        Me.tbColour.SuspendLayout()
        CType(Me.But0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.But06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.But05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.But04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.But03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.But02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.But01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.But00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbLevels.SuspendLayout()
        Me.tlbAirtype.SuspendLayout()
        Me.tbLayerP.SuspendLayout()
        Me.tbLayerS.SuspendLayout()
        Me.tblRef.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tblScale.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarIconSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarGraphSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackTextSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackTextDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackMessBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TrackTransparency
        '
        Me.TrackTransparency.LargeChange = 30
        Me.TrackTransparency.Location = New System.Drawing.Point(46, 109)
        Me.TrackTransparency.Maximum = 255
        Me.TrackTransparency.Name = "TrackTransparency"
        Me.TrackTransparency.RightToLeftLayout = True
        Me.TrackTransparency.Size = New System.Drawing.Size(513, 45)
        Me.TrackTransparency.SmallChange = 10
        Me.TrackTransparency.TabIndex = 61
        Me.TrackTransparency.TickFrequency = 5
        Me.TrackTransparency.Value = 200
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.Size = New System.Drawing.Size(382, 525)
        Me.SplitContainer1.SplitterDistance = 18
        Me.SplitContainer1.SplitterWidth = 3
        Me.SplitContainer1.TabIndex = 76
        '
        'mnuScaleReset
        '
        Me.mnuScaleReset.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.ToolStripMenuItem1, Me.ResetAllToolStripMenuItem})
        Me.mnuScaleReset.Name = "mnuScaleReset"
        Me.mnuScaleReset.Size = New System.Drawing.Size(139, 54)
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ResetToolStripMenuItem.Text = "Reset"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(135, 6)
        '
        'ResetAllToolStripMenuItem
        '
        Me.ResetAllToolStripMenuItem.Name = "ResetAllToolStripMenuItem"
        Me.ResetAllToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ResetAllToolStripMenuItem.Text = "Reset All"
        '
        'displayTabs
        '
        Me.displayTabs.Controls.Add(Me.tbColour)
        Me.displayTabs.Controls.Add(Me.tbLevels)
        Me.displayTabs.Controls.Add(Me.tlbAirtype)
        Me.displayTabs.Controls.Add(Me.tbLayerP)
        Me.displayTabs.Controls.Add(Me.tbLayerS)
        Me.displayTabs.Controls.Add(Me.tblRef)
        Me.displayTabs.Controls.Add(Me.tblScale)
        Me.displayTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.displayTabs.Location = New System.Drawing.Point(0, 0)
        Me.displayTabs.Name = "displayTabs"
        Me.displayTabs.SelectedIndex = 0
        Me.displayTabs.Size = New System.Drawing.Size(382, 525)
        Me.displayTabs.TabIndex = 80
        '
        'tbColour
        '
        Me.tbColour.Controls.Add(Me.btnInvert)
        Me.tbColour.Controls.Add(Me.btnResetLog)
        Me.tbColour.Controls.Add(Me.LblUnitColour2)
        Me.tbColour.Controls.Add(Me.chkHideRange)
        Me.tbColour.Controls.Add(Me.btnResetLinear)
        Me.tbColour.Controls.Add(Me.TxtCl0)
        Me.tbColour.Controls.Add(Me.TxtCl1)
        Me.tbColour.Controls.Add(Me.TxtCl5)
        Me.tbColour.Controls.Add(Me.TxtCl2)
        Me.tbColour.Controls.Add(Me.TxtCl4)
        Me.tbColour.Controls.Add(Me.TxtCl3)
        Me.tbColour.Controls.Add(Me.LblCl00)
        Me.tbColour.Controls.Add(Me.LblCL6)
        Me.tbColour.Controls.Add(Me.But0)
        Me.tbColour.Controls.Add(Me.But06)
        Me.tbColour.Controls.Add(Me.LblCl0)
        Me.tbColour.Controls.Add(Me.LblCl1)
        Me.tbColour.Controls.Add(Me.LblCl2)
        Me.tbColour.Controls.Add(Me.LblCl3)
        Me.tbColour.Controls.Add(Me.LblCl4)
        Me.tbColour.Controls.Add(Me.LblCl5)
        Me.tbColour.Controls.Add(Me.But05)
        Me.tbColour.Controls.Add(Me.But04)
        Me.tbColour.Controls.Add(Me.But03)
        Me.tbColour.Controls.Add(Me.But02)
        Me.tbColour.Controls.Add(Me.But01)
        Me.tbColour.Controls.Add(Me.But00)
        Me.tbColour.Controls.Add(Me.trackRange)
        Me.tbColour.Location = New System.Drawing.Point(4, 22)
        Me.tbColour.Name = "tbColour"
        Me.tbColour.Padding = New System.Windows.Forms.Padding(3)
        Me.tbColour.Size = New System.Drawing.Size(374, 499)
        Me.tbColour.TabIndex = 15
        Me.tbColour.Text = "Data Colours"
        Me.tbColour.UseVisualStyleBackColor = True
        '
        'btnInvert
        '
        Me.btnInvert.BackColor = System.Drawing.Color.Transparent
        Me.btnInvert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInvert.Location = New System.Drawing.Point(99, 117)
        Me.btnInvert.Name = "btnInvert"
        Me.btnInvert.Size = New System.Drawing.Size(200, 22)
        Me.btnInvert.TabIndex = 129
        Me.btnInvert.Text = "Invert"
        Me.btnInvert.UseVisualStyleBackColor = False
        '
        'btnResetLog
        '
        Me.btnResetLog.BackColor = System.Drawing.Color.Transparent
        Me.btnResetLog.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnResetLog.Location = New System.Drawing.Point(99, 144)
        Me.btnResetLog.Name = "btnResetLog"
        Me.btnResetLog.Size = New System.Drawing.Size(200, 22)
        Me.btnResetLog.TabIndex = 128
        Me.btnResetLog.Text = "Reset (Logarithmic)"
        Me.btnResetLog.UseVisualStyleBackColor = False
        '
        'LblUnitColour2
        '
        Me.LblUnitColour2.AutoSize = True
        Me.LblUnitColour2.Location = New System.Drawing.Point(64, 13)
        Me.LblUnitColour2.Name = "LblUnitColour2"
        Me.LblUnitColour2.Size = New System.Drawing.Size(68, 13)
        Me.LblUnitColour2.TabIndex = 117
        Me.LblUnitColour2.Text = "Level Colours"
        '
        'chkHideRange
        '
        Me.chkHideRange.AutoSize = True
        Me.chkHideRange.Location = New System.Drawing.Point(99, 322)
        Me.chkHideRange.Name = "chkHideRange"
        Me.chkHideRange.Size = New System.Drawing.Size(129, 17)
        Me.chkHideRange.TabIndex = 127
        Me.chkHideRange.Text = "Hide out of range data"
        Me.chkHideRange.UseVisualStyleBackColor = True
        '
        'btnResetLinear
        '
        Me.btnResetLinear.BackColor = System.Drawing.Color.Transparent
        Me.btnResetLinear.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnResetLinear.Location = New System.Drawing.Point(99, 90)
        Me.btnResetLinear.Name = "btnResetLinear"
        Me.btnResetLinear.Size = New System.Drawing.Size(200, 22)
        Me.btnResetLinear.TabIndex = 126
        Me.btnResetLinear.Text = "Reset (Linear)"
        Me.btnResetLinear.UseVisualStyleBackColor = False
        '
        'TxtCl0
        '
        Me.TxtCl0.Location = New System.Drawing.Point(17, 32)
        Me.TxtCl0.Name = "TxtCl0"
        Me.TxtCl0.Size = New System.Drawing.Size(82, 20)
        Me.TxtCl0.TabIndex = 125
        '
        'TxtCl1
        '
        Me.TxtCl1.Location = New System.Drawing.Point(17, 63)
        Me.TxtCl1.Name = "TxtCl1"
        Me.TxtCl1.Size = New System.Drawing.Size(82, 20)
        Me.TxtCl1.TabIndex = 124
        '
        'TxtCl5
        '
        Me.TxtCl5.Location = New System.Drawing.Point(18, 247)
        Me.TxtCl5.Name = "TxtCl5"
        Me.TxtCl5.Size = New System.Drawing.Size(82, 20)
        Me.TxtCl5.TabIndex = 123
        '
        'TxtCl2
        '
        Me.TxtCl2.Location = New System.Drawing.Point(16, 95)
        Me.TxtCl2.Name = "TxtCl2"
        Me.TxtCl2.Size = New System.Drawing.Size(82, 20)
        Me.TxtCl2.TabIndex = 122
        '
        'TxtCl4
        '
        Me.TxtCl4.Location = New System.Drawing.Point(17, 215)
        Me.TxtCl4.Name = "TxtCl4"
        Me.TxtCl4.Size = New System.Drawing.Size(82, 20)
        Me.TxtCl4.TabIndex = 121
        '
        'TxtCl3
        '
        Me.TxtCl3.Location = New System.Drawing.Point(17, 127)
        Me.TxtCl3.Name = "TxtCl3"
        Me.TxtCl3.Size = New System.Drawing.Size(82, 20)
        Me.TxtCl3.TabIndex = 120
        '
        'LblCl00
        '
        Me.LblCl00.AutoSize = True
        Me.LblCl00.Location = New System.Drawing.Point(10, 313)
        Me.LblCl00.Name = "LblCl00"
        Me.LblCl00.Size = New System.Drawing.Size(57, 13)
        Me.LblCl00.TabIndex = 119
        Me.LblCl00.Text = "Range Bar"
        '
        'LblCL6
        '
        Me.LblCL6.AutoSize = True
        Me.LblCL6.Location = New System.Drawing.Point(5, 279)
        Me.LblCL6.Name = "LblCL6"
        Me.LblCL6.Size = New System.Drawing.Size(77, 26)
        Me.LblCL6.TabIndex = 118
        Me.LblCL6.Text = "Colour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ramp"
        '
        'But0
        '
        Me.But0.Location = New System.Drawing.Point(99, 465)
        Me.But0.Name = "But0"
        Me.But0.Size = New System.Drawing.Size(24, 21)
        Me.But0.TabIndex = 107
        Me.But0.TabStop = False
        '
        'But06
        '
        Me.But06.Location = New System.Drawing.Point(99, 426)
        Me.But06.Name = "But06"
        Me.But06.Size = New System.Drawing.Size(24, 21)
        Me.But06.TabIndex = 103
        Me.But06.TabStop = False
        '
        'LblCl0
        '
        Me.LblCl0.Location = New System.Drawing.Point(85, 11)
        Me.LblCl0.Name = "LblCl0"
        Me.LblCl0.Size = New System.Drawing.Size(214, 21)
        Me.LblCl0.TabIndex = 106
        Me.LblCl0.Text = ">="
        Me.LblCl0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCl1
        '
        Me.LblCl1.Location = New System.Drawing.Point(85, 37)
        Me.LblCl1.Name = "LblCl1"
        Me.LblCl1.Size = New System.Drawing.Size(214, 21)
        Me.LblCl1.TabIndex = 105
        Me.LblCl1.Text = "<"
        Me.LblCl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCl2
        '
        Me.LblCl2.Location = New System.Drawing.Point(85, 70)
        Me.LblCl2.Name = "LblCl2"
        Me.LblCl2.Size = New System.Drawing.Size(214, 21)
        Me.LblCl2.TabIndex = 104
        Me.LblCl2.Text = "<"
        Me.LblCl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCl3
        '
        Me.LblCl3.Location = New System.Drawing.Point(85, 102)
        Me.LblCl3.Name = "LblCl3"
        Me.LblCl3.Size = New System.Drawing.Size(214, 21)
        Me.LblCl3.TabIndex = 103
        Me.LblCl3.Text = "<"
        Me.LblCl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCl4
        '
        Me.LblCl4.Location = New System.Drawing.Point(85, 140)
        Me.LblCl4.Name = "LblCl4"
        Me.LblCl4.Size = New System.Drawing.Size(214, 21)
        Me.LblCl4.TabIndex = 102
        Me.LblCl4.Text = "<"
        Me.LblCl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCl5
        '
        Me.LblCl5.Location = New System.Drawing.Point(85, 179)
        Me.LblCl5.Name = "LblCl5"
        Me.LblCl5.Size = New System.Drawing.Size(214, 21)
        Me.LblCl5.TabIndex = 101
        Me.LblCl5.Text = "<"
        Me.LblCl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'But05
        '
        Me.But05.Location = New System.Drawing.Point(99, 387)
        Me.But05.Name = "But05"
        Me.But05.Size = New System.Drawing.Size(24, 21)
        Me.But05.TabIndex = 98
        Me.But05.TabStop = False
        '
        'But04
        '
        Me.But04.Location = New System.Drawing.Point(99, 348)
        Me.But04.Name = "But04"
        Me.But04.Size = New System.Drawing.Size(24, 21)
        Me.But04.TabIndex = 97
        Me.But04.TabStop = False
        '
        'But03
        '
        Me.But03.Location = New System.Drawing.Point(99, 309)
        Me.But03.Name = "But03"
        Me.But03.Size = New System.Drawing.Size(24, 21)
        Me.But03.TabIndex = 96
        Me.But03.TabStop = False
        '
        'But02
        '
        Me.But02.Location = New System.Drawing.Point(99, 270)
        Me.But02.Name = "But02"
        Me.But02.Size = New System.Drawing.Size(24, 21)
        Me.But02.TabIndex = 95
        Me.But02.TabStop = False
        '
        'But01
        '
        Me.But01.Location = New System.Drawing.Point(99, 231)
        Me.But01.Name = "But01"
        Me.But01.Size = New System.Drawing.Size(24, 21)
        Me.But01.TabIndex = 92
        Me.But01.TabStop = False
        '
        'But00
        '
        Me.But00.Location = New System.Drawing.Point(99, 192)
        Me.But00.Name = "But00"
        Me.But00.Size = New System.Drawing.Size(24, 21)
        Me.But00.TabIndex = 90
        Me.But00.TabStop = False
        '
        'trackRange
        '
        Me.trackRange.HideDoubleSlider = True
        Me.trackRange.Location = New System.Drawing.Point(8, 338)
        Me.trackRange.Name = "trackRange"
        Me.trackRange.Size = New System.Drawing.Size(60, 160)
        Me.trackRange.TabIndex = 128
        '
        'tbLevels
        '
        Me.tbLevels.Controls.Add(Me.btnLevelOff)
        Me.tbLevels.Controls.Add(Me.btnLevelOn)
        Me.tbLevels.Controls.Add(Me.btnLevelAirType)
        Me.tbLevels.Controls.Add(Me.FlowLevels)
        Me.tbLevels.Location = New System.Drawing.Point(4, 22)
        Me.tbLevels.Name = "tbLevels"
        Me.tbLevels.Size = New System.Drawing.Size(374, 499)
        Me.tbLevels.TabIndex = 39
        Me.tbLevels.Text = "Data Levels"
        Me.tbLevels.UseVisualStyleBackColor = True
        '
        'btnLevelOff
        '
        Me.btnLevelOff.AutoEllipsis = True
        Me.btnLevelOff.BackColor = System.Drawing.Color.Transparent
        Me.btnLevelOff.Image = Nothing
        Me.btnLevelOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLevelOff.Location = New System.Drawing.Point(0, 19)
        Me.btnLevelOff.Name = "btnLevelOff"
        Me.btnLevelOff.Size = New System.Drawing.Size(374, 22)
        Me.btnLevelOff.TabIndex = 27
        Me.btnLevelOff.Text = "      No Output"
        Me.btnLevelOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLevelOff.UseVisualStyleBackColor = False
        '
        'btnLevelOn
        '
        Me.btnLevelOn.AutoEllipsis = True
        Me.btnLevelOn.BackColor = System.Drawing.Color.Transparent
        Me.btnLevelOn.Image = Nothing
        Me.btnLevelOn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLevelOn.Location = New System.Drawing.Point(0, 40)
        Me.btnLevelOn.Name = "btnLevelOn"
        Me.btnLevelOn.Size = New System.Drawing.Size(374, 22)
        Me.btnLevelOn.TabIndex = 1
        Me.btnLevelOn.Text = " Show Behind to surfaces in front"
        Me.btnLevelOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLevelAirType
        '
        Me.btnLevelAirType.AutoEllipsis = True
        Me.btnLevelAirType.BackColor = System.Drawing.Color.Transparent
        Me.btnLevelAirType.Image = Nothing
        Me.btnLevelAirType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLevelAirType.Location = New System.Drawing.Point(0, 0)
        Me.btnLevelAirType.Name = "btnLevelAirType"
        Me.btnLevelAirType.Size = New System.Drawing.Size(374, 22)
        Me.btnLevelAirType.TabIndex = 2
        Me.btnLevelAirType.Text = "Data Levels"
        Me.btnLevelAirType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLevels
        '
        Me.FlowLevels.AutoScroll = True
        Me.FlowLevels.Location = New System.Drawing.Point(0, 62)
        Me.FlowLevels.Name = "FlowLevels"
        Me.FlowLevels.Size = New System.Drawing.Size(374, 414)
        Me.FlowLevels.TabIndex = 26
        '
        'tlbAirtype
        '
        Me.tlbAirtype.Controls.Add(Me.btnAirTypeOff)
        Me.tlbAirtype.Controls.Add(Me.btnAirTypeOn)
        Me.tlbAirtype.Controls.Add(Me.btnAirTypeColour)
        Me.tlbAirtype.Controls.Add(Me.FlowAirType)
        Me.tlbAirtype.Location = New System.Drawing.Point(4, 22)
        Me.tlbAirtype.Name = "tlbAirtype"
        Me.tlbAirtype.Size = New System.Drawing.Size(374, 499)
        Me.tlbAirtype.TabIndex = 40
        Me.tlbAirtype.Text = "Data Air Types"
        Me.tlbAirtype.UseVisualStyleBackColor = True
        '
        'btnAirTypeOff
        '
        Me.btnAirTypeOff.AutoEllipsis = True
        Me.btnAirTypeOff.BackColor = System.Drawing.Color.Transparent
        Me.btnAirTypeOff.Image = Nothing
        Me.btnAirTypeOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAirTypeOff.Location = New System.Drawing.Point(0, 19)
        Me.btnAirTypeOff.Name = "btnAirTypeOff"
        Me.btnAirTypeOff.Size = New System.Drawing.Size(374, 22)
        Me.btnAirTypeOff.TabIndex = 27
        Me.btnAirTypeOff.Text = "      No Output"
        Me.btnAirTypeOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAirTypeOff.UseVisualStyleBackColor = False
        '
        'btnAirTypeOn
        '
        Me.btnAirTypeOn.AutoEllipsis = True
        Me.btnAirTypeOn.BackColor = System.Drawing.Color.Transparent
        Me.btnAirTypeOn.Image = Nothing
        Me.btnAirTypeOn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAirTypeOn.Location = New System.Drawing.Point(0, 40)
        Me.btnAirTypeOn.Name = "btnAirTypeOn"
        Me.btnAirTypeOn.Size = New System.Drawing.Size(374, 22)
        Me.btnAirTypeOn.TabIndex = 1
        Me.btnAirTypeOn.Text = " Show Behind to surfaces in front"
        Me.btnAirTypeOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAirTypeColour
        '
        Me.btnAirTypeColour.AutoEllipsis = True
        Me.btnAirTypeColour.BackColor = System.Drawing.Color.Transparent
        Me.btnAirTypeColour.Image = Nothing
        Me.btnAirTypeColour.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAirTypeColour.Location = New System.Drawing.Point(0, 0)
        Me.btnAirTypeColour.Name = "btnAirTypeColour"
        Me.btnAirTypeColour.Size = New System.Drawing.Size(374, 22)
        Me.btnAirTypeColour.TabIndex = 2
        Me.btnAirTypeColour.Text = "Data Air Types"
        Me.btnAirTypeColour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowAirType
        '
        Me.FlowAirType.AutoScroll = True
        Me.FlowAirType.Location = New System.Drawing.Point(0, 62)
        Me.FlowAirType.Name = "FlowAirType"
        Me.FlowAirType.Size = New System.Drawing.Size(374, 414)
        Me.FlowAirType.TabIndex = 26
        '
        'tbLayerP
        '
        Me.tbLayerP.Controls.Add(Me.btnPLayerOff)
        Me.tbLayerP.Controls.Add(Me.btnPLayerOn)
        Me.tbLayerP.Controls.Add(Me.btnPLayerColour)
        Me.tbLayerP.Controls.Add(Me.FlowPrimaryLayer)
        Me.tbLayerP.Location = New System.Drawing.Point(4, 22)
        Me.tbLayerP.Name = "tbLayerP"
        Me.tbLayerP.Size = New System.Drawing.Size(374, 499)
        Me.tbLayerP.TabIndex = 40
        Me.tbLayerP.Text = "Data Primary Layers"
        Me.tbLayerP.UseVisualStyleBackColor = True
        '
        'btnPLayerOff
        '
        Me.btnPLayerOff.AutoEllipsis = True
        Me.btnPLayerOff.BackColor = System.Drawing.Color.Transparent
        Me.btnPLayerOff.Image = Nothing
        Me.btnPLayerOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPLayerOff.Location = New System.Drawing.Point(0, 19)
        Me.btnPLayerOff.Name = "btnPLayerOff"
        Me.btnPLayerOff.Size = New System.Drawing.Size(374, 22)
        Me.btnPLayerOff.TabIndex = 27
        Me.btnPLayerOff.Text = "      No Output"
        Me.btnPLayerOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPLayerOff.UseVisualStyleBackColor = False
        '
        'btnPLayerOn
        '
        Me.btnPLayerOn.AutoEllipsis = True
        Me.btnPLayerOn.BackColor = System.Drawing.Color.Transparent
        Me.btnPLayerOn.Image = Nothing
        Me.btnPLayerOn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPLayerOn.Location = New System.Drawing.Point(0, 40)
        Me.btnPLayerOn.Name = "btnPLayerOn"
        Me.btnPLayerOn.Size = New System.Drawing.Size(374, 22)
        Me.btnPLayerOn.TabIndex = 1
        Me.btnPLayerOn.Text = " Show Behind to surfaces in front"
        Me.btnPLayerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPLayerColour
        '
        Me.btnPLayerColour.AutoEllipsis = True
        Me.btnPLayerColour.BackColor = System.Drawing.Color.Transparent
        Me.btnPLayerColour.Image = Nothing
        Me.btnPLayerColour.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPLayerColour.Location = New System.Drawing.Point(0, 0)
        Me.btnPLayerColour.Name = "btnPLayerColour"
        Me.btnPLayerColour.Size = New System.Drawing.Size(374, 22)
        Me.btnPLayerColour.TabIndex = 2
        Me.btnPLayerColour.Text = "Data Primary Layers"
        Me.btnPLayerColour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowPrimaryLayer
        '
        Me.FlowPrimaryLayer.AutoScroll = True
        Me.FlowPrimaryLayer.Location = New System.Drawing.Point(0, 62)
        Me.FlowPrimaryLayer.Name = "FlowPrimaryLayer"
        Me.FlowPrimaryLayer.Size = New System.Drawing.Size(374, 414)
        Me.FlowPrimaryLayer.TabIndex = 26
        '
        'tbLayerS
        '
        Me.tbLayerS.Controls.Add(Me.btnSLayerOff)
        Me.tbLayerS.Controls.Add(Me.btnSLayerOn)
        Me.tbLayerS.Controls.Add(Me.btnSLayerColour)
        Me.tbLayerS.Controls.Add(Me.FlowSecondaryLayer)
        Me.tbLayerS.Location = New System.Drawing.Point(4, 22)
        Me.tbLayerS.Name = "tbLayerS"
        Me.tbLayerS.Size = New System.Drawing.Size(374, 499)
        Me.tbLayerS.TabIndex = 40
        Me.tbLayerS.Text = "Data Secondary Layers"
        Me.tbLayerS.UseVisualStyleBackColor = True
        '
        'btnSLayerOff
        '
        Me.btnSLayerOff.AutoEllipsis = True
        Me.btnSLayerOff.BackColor = System.Drawing.Color.Transparent
        Me.btnSLayerOff.Image = Nothing
        Me.btnSLayerOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSLayerOff.Location = New System.Drawing.Point(0, 19)
        Me.btnSLayerOff.Name = "btnSLayerOff"
        Me.btnSLayerOff.Size = New System.Drawing.Size(374, 22)
        Me.btnSLayerOff.TabIndex = 27
        Me.btnSLayerOff.Text = "      No Output"
        Me.btnSLayerOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSLayerOff.UseVisualStyleBackColor = False
        '
        'btnSLayerOn
        '
        Me.btnSLayerOn.AutoEllipsis = True
        Me.btnSLayerOn.BackColor = System.Drawing.Color.Transparent
        Me.btnSLayerOn.Image = Nothing
        Me.btnSLayerOn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSLayerOn.Location = New System.Drawing.Point(0, 40)
        Me.btnSLayerOn.Name = "btnSLayerOn"
        Me.btnSLayerOn.Size = New System.Drawing.Size(374, 22)
        Me.btnSLayerOn.TabIndex = 1
        Me.btnSLayerOn.Text = " Show Behind to surfaces in front"
        Me.btnSLayerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSLayerColour
        '
        Me.btnSLayerColour.AutoEllipsis = True
        Me.btnSLayerColour.BackColor = System.Drawing.Color.Transparent
        Me.btnSLayerColour.Image = Nothing
        Me.btnSLayerColour.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSLayerColour.Location = New System.Drawing.Point(0, 0)
        Me.btnSLayerColour.Name = "btnSLayerColour"
        Me.btnSLayerColour.Size = New System.Drawing.Size(374, 22)
        Me.btnSLayerColour.TabIndex = 2
        Me.btnSLayerColour.Text = "Data Secondary Layers"
        Me.btnSLayerColour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowSecondaryLayer
        '
        Me.FlowSecondaryLayer.AutoScroll = True
        Me.FlowSecondaryLayer.Location = New System.Drawing.Point(0, 62)
        Me.FlowSecondaryLayer.Name = "FlowSecondaryLayer"
        Me.FlowSecondaryLayer.Size = New System.Drawing.Size(374, 414)
        Me.FlowSecondaryLayer.TabIndex = 26
        '
        'tblRef
        '
        Me.tblRef.Controls.Add(Me.SmoothProgressBar1)
        Me.tblRef.Controls.Add(Me.btnRefLayerOff)
        Me.tblRef.Controls.Add(Me.btnRefLayerOn)
        Me.tblRef.Controls.Add(Me.btnRefAdd)
        Me.tblRef.Controls.Add(Me.RefList)
        Me.tblRef.Location = New System.Drawing.Point(4, 22)
        Me.tblRef.Name = "tblRef"
        Me.tblRef.Size = New System.Drawing.Size(374, 499)
        Me.tblRef.TabIndex = 41
        Me.tblRef.Text = "Reference Layers"
        Me.tblRef.UseVisualStyleBackColor = True
        '
        'SmoothProgressBar1
        '
        Me.SmoothProgressBar1.Location = New System.Drawing.Point(-5, 323)
        Me.SmoothProgressBar1.Name = "SmoothProgressBar1"
        Me.SmoothProgressBar1.Size = New System.Drawing.Size(379, 176)
        Me.SmoothProgressBar1.TabIndex = 33
        Me.SmoothProgressBar1.Text = "SmoothProgressBar1"
        '
        'btnRefLayerOff
        '
        Me.btnRefLayerOff.AutoEllipsis = True
        Me.btnRefLayerOff.BackColor = System.Drawing.Color.Transparent
        Me.btnRefLayerOff.Image = Nothing
        Me.btnRefLayerOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefLayerOff.Location = New System.Drawing.Point(0, 19)
        Me.btnRefLayerOff.Name = "btnRefLayerOff"
        Me.btnRefLayerOff.Size = New System.Drawing.Size(374, 22)
        Me.btnRefLayerOff.TabIndex = 31
        Me.btnRefLayerOff.Text = "      No Output"
        Me.btnRefLayerOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRefLayerOff.UseVisualStyleBackColor = False
        '
        'btnRefLayerOn
        '
        Me.btnRefLayerOn.AutoEllipsis = True
        Me.btnRefLayerOn.BackColor = System.Drawing.Color.Transparent
        Me.btnRefLayerOn.Image = Nothing
        Me.btnRefLayerOn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefLayerOn.Location = New System.Drawing.Point(0, 40)
        Me.btnRefLayerOn.Name = "btnRefLayerOn"
        Me.btnRefLayerOn.Size = New System.Drawing.Size(374, 22)
        Me.btnRefLayerOn.TabIndex = 30
        Me.btnRefLayerOn.Text = " Show Behind to surfaces in front"
        Me.btnRefLayerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRefAdd
        '
        Me.btnRefAdd.AutoEllipsis = True
        Me.btnRefAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnRefAdd.Image = Nothing
        Me.btnRefAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefAdd.Location = New System.Drawing.Point(0, 0)
        Me.btnRefAdd.Name = "btnRefAdd"
        Me.btnRefAdd.Size = New System.Drawing.Size(374, 22)
        Me.btnRefAdd.TabIndex = 28
        Me.btnRefAdd.Text = "Add Reference layer"
        Me.btnRefAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RefList
        '
        Me.RefList.AllowDrop = True
        Me.RefList.AutoArrange = False
        Me.RefList.CheckBoxes = True
        Me.RefList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.RefList.HideSelection = False
        Me.RefList.Location = New System.Drawing.Point(0, 63)
        Me.RefList.MultiSelect = False
        Me.RefList.Name = "RefList"
        Me.RefList.Size = New System.Drawing.Size(374, 174)
        Me.RefList.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.RefList.TabIndex = 32
        Me.RefList.UseCompatibleStateImageBehavior = False
        Me.RefList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "RL Name"
        Me.ColumnHeader1.Width = 370
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TrackTransparency)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 271)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 149)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Transparency"
        '
        'tblScale
        '
        Me.tblScale.Controls.Add(Me.GroupBox3)
        Me.tblScale.Controls.Add(Me.GroupBox2)
        Me.tblScale.Location = New System.Drawing.Point(4, 22)
        Me.tblScale.Name = "tblScale"
        Me.tblScale.Size = New System.Drawing.Size(374, 499)
        Me.tblScale.TabIndex = 42
        Me.tblScale.Text = "Graphics Scale"
        Me.tblScale.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pic3)
        Me.GroupBox2.Controls.Add(Me.pic2)
        Me.GroupBox2.Controls.Add(Me.TrackBarIconSize)
        Me.GroupBox2.Controls.Add(Me.TrackBarGraphSize)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(374, 109)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Graph Scale Percentage"
        '
        'pic3
        '
        Me.pic3.Image = Global.VentsimUI.My.Resources.Resources.Graphics
        Me.pic3.Location = New System.Drawing.Point(6, 71)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(59, 34)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3.TabIndex = 85
        Me.pic3.TabStop = False
        '
        'pic2
        '
        Me.pic2.Image = Global.VentsimUI.My.Resources.Resources.ObjreSize
        Me.pic2.Location = New System.Drawing.Point(6, 13)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(59, 52)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 84
        Me.pic2.TabStop = False
        '
        'TrackBarIconSize
        '
        Me.TrackBarIconSize.LargeChange = 20
        Me.TrackBarIconSize.Location = New System.Drawing.Point(70, 16)
        Me.TrackBarIconSize.Maximum = 700
        Me.TrackBarIconSize.Minimum = 10
        Me.TrackBarIconSize.Name = "TrackBarIconSize"
        Me.TrackBarIconSize.RightToLeftLayout = True
        Me.TrackBarIconSize.Size = New System.Drawing.Size(289, 50)
        Me.TrackBarIconSize.SmallChange = 2
        Me.TrackBarIconSize.TabIndex = 81
        Me.TrackBarIconSize.TickFrequency = 10
        Me.TrackBarIconSize.Value = 100
        '
        'TrackBarGraphSize
        '
        Me.TrackBarGraphSize.LargeChange = 20
        Me.TrackBarGraphSize.Location = New System.Drawing.Point(70, 68)
        Me.TrackBarGraphSize.Maximum = 400
        Me.TrackBarGraphSize.Minimum = 20
        Me.TrackBarGraphSize.Name = "TrackBarGraphSize"
        Me.TrackBarGraphSize.RightToLeftLayout = True
        Me.TrackBarGraphSize.Size = New System.Drawing.Size(289, 50)
        Me.TrackBarGraphSize.SmallChange = 2
        Me.TrackBarGraphSize.TabIndex = 82
        Me.TrackBarGraphSize.TickFrequency = 10
        Me.TrackBarGraphSize.Value = 100
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TrackTextSize)
        Me.GroupBox3.Controls.Add(Me.pic1)
        Me.GroupBox3.Controls.Add(Me.pic6)
        Me.GroupBox3.Controls.Add(Me.TrackTextDensity)
        Me.GroupBox3.Controls.Add(Me.pic5)
        Me.GroupBox3.Controls.Add(Me.TrackTextBox)
        Me.GroupBox3.Controls.Add(Me.pic4)
        Me.GroupBox3.Controls.Add(Me.TrackMessBox)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 117)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(374, 271)
        Me.GroupBox3.TabIndex = 85
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Text Percentage"
        '
        'TrackTextSize
        '
        Me.TrackTextSize.LargeChange = 20
        Me.TrackTextSize.Location = New System.Drawing.Point(70, 22)
        Me.TrackTextSize.Maximum = 400
        Me.TrackTextSize.Minimum = 10
        Me.TrackTextSize.Name = "TrackTextSize"
        Me.TrackTextSize.RightToLeftLayout = True
        Me.TrackTextSize.Size = New System.Drawing.Size(289, 50)
        Me.TrackTextSize.SmallChange = 2
        Me.TrackTextSize.TabIndex = 86
        Me.TrackTextSize.TickFrequency = 10
        Me.TrackTextSize.Value = 100
        '
        'pic1
        '
        Me.pic1.Image = Global.VentsimUI.My.Resources.Resources.FontScale
        Me.pic1.Location = New System.Drawing.Point(6, 28)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(59, 37)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 90
        Me.pic1.TabStop = False
        '
        'pic6
        '
        Me.pic6.Image = Global.VentsimUI.My.Resources.Resources.ObjreSize
        Me.pic6.Location = New System.Drawing.Point(6, 68)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(59, 37)
        Me.pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic6.TabIndex = 90
        Me.pic6.TabStop = False
        '
        'TrackTextDensity
        '
        Me.TrackTextDensity.LargeChange = 20
        Me.TrackTextDensity.Location = New System.Drawing.Point(70, 109)
        Me.TrackTextDensity.Maximum = 200
        Me.TrackTextDensity.Minimum = 20
        Me.TrackTextDensity.Name = "TrackTextDensity"
        Me.TrackTextDensity.RightToLeftLayout = True
        Me.TrackTextDensity.Size = New System.Drawing.Size(289, 50)
        Me.TrackTextDensity.SmallChange = 2
        Me.TrackTextDensity.TabIndex = 87
        Me.TrackTextDensity.TickFrequency = 10
        Me.TrackTextDensity.Value = 100
        '
        'pic5
        '
        Me.pic5.Image = Global.VentsimUI.My.Resources.Resources.Density
        Me.pic5.Location = New System.Drawing.Point(6, 110)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(59, 34)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic5.TabIndex = 87
        Me.pic5.TabStop = False
        '
        'TrackTextBox
        '
        Me.TrackTextBox.LargeChange = 20
        Me.TrackTextBox.Location = New System.Drawing.Point(70, 155)
        Me.TrackTextBox.Maximum = 800
        Me.TrackTextBox.Name = "TrackTextBox"
        Me.TrackTextBox.RightToLeftLayout = True
        Me.TrackTextBox.Size = New System.Drawing.Size(289, 50)
        Me.TrackTextBox.SmallChange = 2
        Me.TrackTextBox.TabIndex = 88
        Me.TrackTextBox.TickFrequency = 10
        Me.TrackTextBox.Value = 100
        '
        'pic4
        '
        Me.pic4.Image = Global.VentsimUI.My.Resources.Resources.res
        Me.pic4.Location = New System.Drawing.Point(3, 149)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(62, 58)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4.TabIndex = 88
        Me.pic4.TabStop = False
        '
        'TrackMessBox
        '
        Me.TrackMessBox.LargeChange = 20
        Me.TrackMessBox.Location = New System.Drawing.Point(70, 212)
        Me.TrackMessBox.Maximum = 3000
        Me.TrackMessBox.Name = "TrackMessBox"
        Me.TrackMessBox.RightToLeftLayout = True
        Me.TrackMessBox.Size = New System.Drawing.Size(289, 50)
        Me.TrackMessBox.SmallChange = 2
        Me.TrackMessBox.TabIndex = 89
        Me.TrackMessBox.TickFrequency = 10
        Me.TrackMessBox.Value = 100
        '
        'lblDataName
        '
        Me.lblDataName.AutoSize = True
        Me.lblDataName.Location = New System.Drawing.Point(64, 13)
        Me.lblDataName.Name = "lblDataName"
        Me.lblDataName.Size = New System.Drawing.Size(68, 13)
        Me.lblDataName.TabIndex = 117
        Me.lblDataName.Text = "Level Colours"
        '
        'btnLevelDataColor
        '
        Me.btnLevelDataColor.BackColor = System.Drawing.Color.Transparent
        Me.btnLevelDataColor.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLevelDataColor.Location = New System.Drawing.Point(99, 35)
        Me.btnLevelDataColor.Name = "btnLevelDataColor"
        Me.btnLevelDataColor.Size = New System.Drawing.Size(200, 22)
        Me.btnLevelDataColor.TabIndex = 100
        Me.btnLevelDataColor.Text = "Level Colours"
        Me.btnLevelDataColor.UseVisualStyleBackColor = False
        '
        'btnAirTypeColorData
        '
        Me.btnAirTypeColorData.BackColor = System.Drawing.Color.Transparent
        Me.btnAirTypeColorData.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAirTypeColorData.Location = New System.Drawing.Point(99, 57)
        Me.btnAirTypeColorData.Name = "btnAirTypeColorData"
        Me.btnAirTypeColorData.Size = New System.Drawing.Size(200, 22)
        Me.btnAirTypeColorData.TabIndex = 100
        Me.btnAirTypeColorData.Text = "Air Type Colours"
        Me.btnAirTypeColorData.UseVisualStyleBackColor = False
        '
        'btnPrimaryLayerColorData
        '
        Me.btnPrimaryLayerColorData.BackColor = System.Drawing.Color.Transparent
        Me.btnPrimaryLayerColorData.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrimaryLayerColorData.Location = New System.Drawing.Point(99, 79)
        Me.btnPrimaryLayerColorData.Name = "btnPrimaryLayerColorData"
        Me.btnPrimaryLayerColorData.Size = New System.Drawing.Size(200, 22)
        Me.btnPrimaryLayerColorData.TabIndex = 100
        Me.btnPrimaryLayerColorData.Text = "Primary Layer Fill Colour"
        Me.btnPrimaryLayerColorData.UseVisualStyleBackColor = False
        '
        'btnSecondaryLayerColorData
        '
        Me.btnSecondaryLayerColorData.BackColor = System.Drawing.Color.Transparent
        Me.btnSecondaryLayerColorData.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSecondaryLayerColorData.Location = New System.Drawing.Point(99, 101)
        Me.btnSecondaryLayerColorData.Name = "btnSecondaryLayerColorData"
        Me.btnSecondaryLayerColorData.Size = New System.Drawing.Size(200, 22)
        Me.btnSecondaryLayerColorData.TabIndex = 100
        Me.btnSecondaryLayerColorData.Text = "Secondary Layer Fill Colour"
        Me.btnSecondaryLayerColorData.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(47, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 121
        Me.PictureBox1.TabStop = False
        '
        'btnLevelColorUndo
        '
        Me.btnLevelColorUndo.BackColor = System.Drawing.Color.Transparent
        Me.btnLevelColorUndo.Image = CType(resources.GetObject("btnLevelColorUndo.Image"), System.Drawing.Image)
        Me.btnLevelColorUndo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLevelColorUndo.Location = New System.Drawing.Point(307, 35)
        Me.btnLevelColorUndo.Name = "btnLevelColorUndo"
        Me.btnLevelColorUndo.Size = New System.Drawing.Size(22, 22)
        Me.btnLevelColorUndo.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.btnLevelColorUndo, "Undo")
        Me.btnLevelColorUndo.UseVisualStyleBackColor = False
        '
        'btnAirTypeColorUndo
        '
        Me.btnAirTypeColorUndo.BackColor = System.Drawing.Color.Transparent
        Me.btnAirTypeColorUndo.Image = CType(resources.GetObject("btnAirTypeColorUndo.Image"), System.Drawing.Image)
        Me.btnAirTypeColorUndo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAirTypeColorUndo.Location = New System.Drawing.Point(307, 57)
        Me.btnAirTypeColorUndo.Name = "btnAirTypeColorUndo"
        Me.btnAirTypeColorUndo.Size = New System.Drawing.Size(22, 22)
        Me.btnAirTypeColorUndo.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.btnAirTypeColorUndo, "Undo")
        Me.btnAirTypeColorUndo.UseVisualStyleBackColor = False
        '
        'btnPrimaryColorUndo
        '
        Me.btnPrimaryColorUndo.BackColor = System.Drawing.Color.Transparent
        Me.btnPrimaryColorUndo.Image = CType(resources.GetObject("btnPrimaryColorUndo.Image"), System.Drawing.Image)
        Me.btnPrimaryColorUndo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrimaryColorUndo.Location = New System.Drawing.Point(307, 79)
        Me.btnPrimaryColorUndo.Name = "btnPrimaryColorUndo"
        Me.btnPrimaryColorUndo.Size = New System.Drawing.Size(22, 22)
        Me.btnPrimaryColorUndo.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.btnPrimaryColorUndo, "Undo")
        Me.btnPrimaryColorUndo.UseVisualStyleBackColor = False
        '
        'btnSecondaryColorUndo
        '
        Me.btnSecondaryColorUndo.BackColor = System.Drawing.Color.Transparent
        Me.btnSecondaryColorUndo.Image = CType(resources.GetObject("btnSecondaryColorUndo.Image"), System.Drawing.Image)
        Me.btnSecondaryColorUndo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSecondaryColorUndo.Location = New System.Drawing.Point(307, 101)
        Me.btnSecondaryColorUndo.Name = "btnSecondaryColorUndo"
        Me.btnSecondaryColorUndo.Size = New System.Drawing.Size(22, 22)
        Me.btnSecondaryColorUndo.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.btnSecondaryColorUndo, "Undo")
        Me.btnSecondaryColorUndo.UseVisualStyleBackColor = False
        '
        'btnColourBlocking
        '
        Me.btnColourBlocking.BackColor = System.Drawing.Color.Transparent
        Me.btnColourBlocking.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnColourBlocking.Location = New System.Drawing.Point(99, 170)
        Me.btnColourBlocking.Name = "btnColourBlocking"
        Me.btnColourBlocking.Size = New System.Drawing.Size(200, 22)
        Me.btnColourBlocking.TabIndex = 125
        Me.btnColourBlocking.Text = "Add Stepped Colour Range"
        Me.btnColourBlocking.UseVisualStyleBackColor = False
        '
        'dlgDataManager
        '
        Me.ClientSize = New System.Drawing.Size(382, 525)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MinimumSize = New System.Drawing.Size(560, 539)
        Me.Name = "dlgDataManager"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Ventsim Display Options"
        CType(Me.TrackTransparency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.mnuScaleReset.ResumeLayout(False)
        Me.displayTabs.ResumeLayout(False)
        Me.tbColour.ResumeLayout(False)
        Me.tbColour.PerformLayout()
        CType(Me.But0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.But06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.But05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.But04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.But03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.But02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.But01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.But00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbLevels.ResumeLayout(False)
        Me.tlbAirtype.ResumeLayout(False)
        Me.tbLayerP.ResumeLayout(False)
        Me.tbLayerS.ResumeLayout(False)
        Me.tblRef.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tblScale.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarIconSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarGraphSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TrackTextSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackTextDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackMessBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents TrackTransparency As System.Windows.Forms.TrackBar
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents mnuScaleReset As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents displayTabs As System.Windows.Forms.TabControl
    Friend WithEvents tbColour As System.Windows.Forms.TabPage
    Friend WithEvents btnInvert As System.Windows.Forms.Button
    Friend WithEvents btnResetLog As System.Windows.Forms.Button
    Friend WithEvents LblUnitColour2 As System.Windows.Forms.Label
    Public WithEvents chkHideRange As System.Windows.Forms.CheckBox
    Friend WithEvents btnResetLinear As System.Windows.Forms.Button
    Friend WithEvents TxtCl0 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCl1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCl5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCl2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCl4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCl3 As System.Windows.Forms.TextBox
    Friend WithEvents LblCl00 As System.Windows.Forms.Label
    Friend WithEvents LblCL6 As System.Windows.Forms.Label
    Friend WithEvents But0 As System.Windows.Forms.PictureBox
    Friend WithEvents But06 As System.Windows.Forms.PictureBox
    Friend WithEvents LblCl0 As System.Windows.Forms.Label
    Friend WithEvents LblCl1 As System.Windows.Forms.Label
    Friend WithEvents LblCl2 As System.Windows.Forms.Label
    Friend WithEvents LblCl3 As System.Windows.Forms.Label
    Friend WithEvents LblCl4 As System.Windows.Forms.Label
    Friend WithEvents LblCl5 As System.Windows.Forms.Label
    Friend WithEvents But05 As System.Windows.Forms.PictureBox
    Friend WithEvents But04 As System.Windows.Forms.PictureBox
    Friend WithEvents But03 As System.Windows.Forms.PictureBox
    Friend WithEvents But02 As System.Windows.Forms.PictureBox
    Friend WithEvents But01 As System.Windows.Forms.PictureBox
    Friend WithEvents But00 As System.Windows.Forms.PictureBox
    Public WithEvents trackRange As VentsimUI.DoubleTrackBar
    Friend WithEvents tbLevels As System.Windows.Forms.TabPage
    Friend WithEvents btnLevelOff As System.Windows.Forms.Button
    Friend WithEvents btnLevelOn As System.Windows.Forms.Button
    Friend WithEvents btnLevelAirType As System.Windows.Forms.Button
    Friend WithEvents FlowLevels As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tlbAirtype As System.Windows.Forms.TabPage
    Friend WithEvents btnAirTypeOff As System.Windows.Forms.Button
    Friend WithEvents btnAirTypeOn As System.Windows.Forms.Button
    Friend WithEvents btnAirTypeColour As System.Windows.Forms.Button
    Friend WithEvents FlowAirType As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tbLayerP As System.Windows.Forms.TabPage
    Friend WithEvents btnPLayerOff As System.Windows.Forms.Button
    Friend WithEvents btnPLayerOn As System.Windows.Forms.Button
    Friend WithEvents btnPLayerColour As System.Windows.Forms.Button
    Friend WithEvents FlowPrimaryLayer As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tbLayerS As System.Windows.Forms.TabPage
    Friend WithEvents btnSLayerOff As System.Windows.Forms.Button
    Friend WithEvents btnSLayerOn As System.Windows.Forms.Button
    Friend WithEvents btnSLayerColour As System.Windows.Forms.Button
    Friend WithEvents FlowSecondaryLayer As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tblRef As System.Windows.Forms.TabPage
    Friend WithEvents SmoothProgressBar1 As VentsimUI.SmoothProgressBar
    Friend WithEvents btnRefLayerOff As System.Windows.Forms.Button
    Friend WithEvents btnRefLayerOn As System.Windows.Forms.Button
    Friend WithEvents btnRefAdd As System.Windows.Forms.Button
    Friend WithEvents RefList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tblScale As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBarIconSize As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarGraphSize As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackTextSize As System.Windows.Forms.TrackBar
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents TrackTextDensity As System.Windows.Forms.TrackBar
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents TrackTextBox As System.Windows.Forms.TrackBar
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents TrackMessBox As System.Windows.Forms.TrackBar
    Friend WithEvents lblDataName As System.Windows.Forms.Label
    Friend WithEvents btnLevelDataColor As System.Windows.Forms.Button
    Friend WithEvents btnAirTypeColorData As System.Windows.Forms.Button
    Friend WithEvents btnPrimaryLayerColorData As System.Windows.Forms.Button
    Friend WithEvents btnSecondaryLayerColorData As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnLevelColorUndo As System.Windows.Forms.Button
    Friend WithEvents btnAirTypeColorUndo As System.Windows.Forms.Button
    Friend WithEvents btnPrimaryColorUndo As System.Windows.Forms.Button
    Friend WithEvents btnSecondaryColorUndo As System.Windows.Forms.Button
    Friend WithEvents btnColourBlocking As System.Windows.Forms.Button
End Class
