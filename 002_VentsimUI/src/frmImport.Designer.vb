<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TxtZOffset = New System.Windows.Forms.TextBox()
        Me.TxtYOffset = New System.Windows.Forms.TextBox()
        Me.TxtXOffset = New System.Windows.Forms.TextBox()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Import = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpSurfaces = New System.Windows.Forms.GroupBox()
        Me.nmTransparency = New System.Windows.Forms.NumericUpDown()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.grpCentreline = New System.Windows.Forms.GroupBox()
        Me.ChkCentreLinesAsReference = New System.Windows.Forms.CheckBox()
        Me.chkImportSolids = New System.Windows.Forms.CheckBox()
        Me.chkImportCentreLines = New System.Windows.Forms.CheckBox()
        Me.chkWireframedOnly = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ChkMergeSolids = New System.Windows.Forms.CheckBox()
        Me.chkLayers = New System.Windows.Forms.CheckedListBox()
        Me.ChkAllLayers = New System.Windows.Forms.CheckBox()
        Me.ChkUseColor = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.grpOptions = New System.Windows.Forms.GroupBox()
        Me.grpCoord = New System.Windows.Forms.GroupBox()
        Me.rbImperial = New System.Windows.Forms.RadioButton()
        Me.rbMetric = New System.Windows.Forms.RadioButton()
        Me.Check2D = New System.Windows.Forms.CheckBox()
        Me.nmScale = New System.Windows.Forms.NumericUpDown()
        Me.lblScale = New System.Windows.Forms.Label()
        Me.chkSwap = New System.Windows.Forms.CheckBox()
        Me.nmRotate = New System.Windows.Forms.NumericUpDown()
        Me.lblRotate = New System.Windows.Forms.Label()
        Me.txtSplines = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkTexts = New System.Windows.Forms.CheckBox()
        Me.nmTesselation = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nmCurveSegments = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkHatching = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ChkCreatePSLayers = New System.Windows.Forms.CheckBox()
        Me.ChkUseFileName = New System.Windows.Forms.CheckBox()
        Me.rbMergeAllLayers = New System.Windows.Forms.RadioButton()
        Me.rbSplitByColors = New System.Windows.Forms.RadioButton()
        Me.rbSplitByNames = New System.Windows.Forms.RadioButton()
        Me.grpSurfaces.SuspendLayout()
        CType(Me.nmTransparency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCentreline.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.grpOptions.SuspendLayout()
        Me.grpCoord.SuspendLayout()
        CType(Me.nmScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmRotate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSplines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmTesselation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmCurveSegments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtZOffset
        '
        Me.TxtZOffset.Location = New System.Drawing.Point(159, 148)
        Me.TxtZOffset.Name = "TxtZOffset"
        Me.TxtZOffset.Size = New System.Drawing.Size(96, 20)
        Me.TxtZOffset.TabIndex = 6
        '
        'TxtYOffset
        '
        Me.TxtYOffset.Location = New System.Drawing.Point(159, 110)
        Me.TxtYOffset.Name = "TxtYOffset"
        Me.TxtYOffset.Size = New System.Drawing.Size(96, 20)
        Me.TxtYOffset.TabIndex = 5
        '
        'TxtXOffset
        '
        Me.TxtXOffset.Location = New System.Drawing.Point(159, 71)
        Me.TxtXOffset.Name = "TxtXOffset"
        Me.TxtXOffset.Size = New System.Drawing.Size(96, 20)
        Me.TxtXOffset.TabIndex = 4
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cancel.Location = New System.Drawing.Point(808, 454)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cancel.Size = New System.Drawing.Size(89, 29)
        Me.Cancel.TabIndex = 29
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'Import
        '
        Me.Import.BackColor = System.Drawing.SystemColors.Control
        Me.Import.Cursor = System.Windows.Forms.Cursors.Default
        Me.Import.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Import.Location = New System.Drawing.Point(686, 454)
        Me.Import.Name = "Import"
        Me.Import.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Import.Size = New System.Drawing.Size(89, 29)
        Me.Import.TabIndex = 28
        Me.Import.Text = "Import"
        Me.Import.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Z Elevation"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(12, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Y"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "X"
        '
        'grpSurfaces
        '
        Me.grpSurfaces.BackColor = System.Drawing.Color.Transparent
        Me.grpSurfaces.Controls.Add(Me.nmTransparency)
        Me.grpSurfaces.Location = New System.Drawing.Point(7, 65)
        Me.grpSurfaces.Name = "grpSurfaces"
        Me.grpSurfaces.Size = New System.Drawing.Size(224, 58)
        Me.grpSurfaces.TabIndex = 16
        Me.grpSurfaces.TabStop = False
        Me.grpSurfaces.Text = "Surfaces"
        '
        'nmTransparency
        '
        Me.nmTransparency.Location = New System.Drawing.Point(22, 27)
        Me.nmTransparency.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nmTransparency.Name = "nmTransparency"
        Me.nmTransparency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nmTransparency.Size = New System.Drawing.Size(180, 20)
        Me.nmTransparency.TabIndex = 18
        Me.nmTransparency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nmTransparency, "Gets or sets the opacity of a control")
        '
        'grpCentreline
        '
        Me.grpCentreline.BackColor = System.Drawing.Color.Transparent
        Me.grpCentreline.Controls.Add(Me.ChkCentreLinesAsReference)
        Me.grpCentreline.Controls.Add(Me.chkImportSolids)
        Me.grpCentreline.Controls.Add(Me.chkImportCentreLines)
        Me.grpCentreline.Controls.Add(Me.chkWireframedOnly)
        Me.grpCentreline.Location = New System.Drawing.Point(7, 10)
        Me.grpCentreline.Name = "grpCentreline"
        Me.grpCentreline.Size = New System.Drawing.Size(224, 49)
        Me.grpCentreline.TabIndex = 15
        Me.grpCentreline.TabStop = False
        '
        'ChkCentreLinesAsReference
        '
        Me.ChkCentreLinesAsReference.AutoSize = True
        Me.ChkCentreLinesAsReference.Location = New System.Drawing.Point(19, 39)
        Me.ChkCentreLinesAsReference.Name = "ChkCentreLinesAsReference"
        Me.ChkCentreLinesAsReference.Size = New System.Drawing.Size(202, 17)
        Me.ChkCentreLinesAsReference.TabIndex = 15
        Me.ChkCentreLinesAsReference.Text = "Centrelines can be used as references"
        Me.ToolTip1.SetToolTip(Me.ChkCentreLinesAsReference, "Allows you to utilise Vertex Snapping using the DXF geometry as a guide")
        Me.ChkCentreLinesAsReference.UseVisualStyleBackColor = True
        '
        'chkImportSolids
        '
        Me.chkImportSolids.AutoSize = True
        Me.chkImportSolids.Checked = True
        Me.chkImportSolids.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImportSolids.Location = New System.Drawing.Point(248, 15)
        Me.chkImportSolids.Name = "chkImportSolids"
        Me.chkImportSolids.Size = New System.Drawing.Size(89, 17)
        Me.chkImportSolids.TabIndex = 14
        Me.chkImportSolids.Text = "Import Solids"
        Me.ToolTip1.SetToolTip(Me.chkImportSolids, "If checked, will import Solid entries in to the model")
        Me.chkImportSolids.UseVisualStyleBackColor = True
        '
        'chkImportCentreLines
        '
        Me.chkImportCentreLines.AutoSize = True
        Me.chkImportCentreLines.Checked = True
        Me.chkImportCentreLines.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImportCentreLines.Enabled = False
        Me.chkImportCentreLines.Location = New System.Drawing.Point(382, 88)
        Me.chkImportCentreLines.Name = "chkImportCentreLines"
        Me.chkImportCentreLines.Size = New System.Drawing.Size(116, 17)
        Me.chkImportCentreLines.TabIndex = 9
        Me.chkImportCentreLines.Text = "Import Centrelines"
        Me.ToolTip1.SetToolTip(Me.chkImportCentreLines, "If checked, will import AcPolyline entries in to the model")
        Me.chkImportCentreLines.UseVisualStyleBackColor = True
        '
        'chkWireframedOnly
        '
        Me.chkWireframedOnly.AutoSize = True
        Me.chkWireframedOnly.Checked = True
        Me.chkWireframedOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWireframedOnly.Location = New System.Drawing.Point(19, 15)
        Me.chkWireframedOnly.Name = "chkWireframedOnly"
        Me.chkWireframedOnly.Size = New System.Drawing.Size(107, 17)
        Me.chkWireframedOnly.TabIndex = 10
        Me.chkWireframedOnly.Text = "Wireframes Only"
        Me.ToolTip1.SetToolTip(Me.chkWireframedOnly, "Import Only the Wireframes in to the model")
        Me.chkWireframedOnly.UseVisualStyleBackColor = True
        '
        'ChkMergeSolids
        '
        Me.ChkMergeSolids.AutoSize = True
        Me.ChkMergeSolids.Location = New System.Drawing.Point(19, 76)
        Me.ChkMergeSolids.Name = "ChkMergeSolids"
        Me.ChkMergeSolids.Size = New System.Drawing.Size(160, 17)
        Me.ChkMergeSolids.TabIndex = 13
        Me.ChkMergeSolids.Text = "Merge Solids and Surfaces"
        Me.ToolTip1.SetToolTip(Me.ChkMergeSolids, "Merges all the imported solids into one with the same name")
        Me.ChkMergeSolids.UseVisualStyleBackColor = True
        '
        'chkLayers
        '
        Me.chkLayers.CheckOnClick = True
        Me.chkLayers.FormattingEnabled = True
        Me.chkLayers.Location = New System.Drawing.Point(19, 115)
        Me.chkLayers.Name = "chkLayers"
        Me.chkLayers.Size = New System.Drawing.Size(202, 244)
        Me.chkLayers.TabIndex = 11
        '
        'ChkAllLayers
        '
        Me.ChkAllLayers.AutoSize = True
        Me.ChkAllLayers.Checked = True
        Me.ChkAllLayers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAllLayers.Location = New System.Drawing.Point(19, 15)
        Me.ChkAllLayers.Name = "ChkAllLayers"
        Me.ChkAllLayers.Size = New System.Drawing.Size(134, 17)
        Me.ChkAllLayers.TabIndex = 12
        Me.ChkAllLayers.Text = "Import Only These Layers"
        Me.ToolTip1.SetToolTip(Me.ChkAllLayers, "Uncheck to select Individual Layers to Import, or check to create one merged laye" &
        "rs containing Everything")
        Me.ChkAllLayers.UseVisualStyleBackColor = True
        '
        'ChkUseColor
        '
        Me.ChkUseColor.AutoSize = True
        Me.ChkUseColor.Location = New System.Drawing.Point(26, 32)
        Me.ChkUseColor.Name = "ChkUseColor"
        Me.ChkUseColor.Size = New System.Drawing.Size(104, 30)
        Me.ChkUseColor.TabIndex = 17
        Me.ChkUseColor.Text = "Use Colour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Alter Transparency"
        Me.ToolTip1.SetToolTip(Me.ChkUseColor, "Allows you to import surfaces with different colours as specified by the " &
        "DXF file" &
        "")
        Me.ChkUseColor.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(442, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 19)
        Me.Label5.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.Label5, "Select Print Surface Layer Color")
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.ChkUseColor)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.grpSurfaces)
        Me.Panel1.Controls.Add(Me.grpCentreline)
        Me.Panel1.Location = New System.Drawing.Point(436, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(478, 137)
        Me.Panel1.TabIndex = 22
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(923, 424)
        Me.SplitContainer1.SplitterDistance = 428
        Me.SplitContainer1.TabIndex = 23
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.grpOptions)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.grpCoord)
        Me.SplitContainer2.Size = New System.Drawing.Size(428, 424)
        Me.SplitContainer2.SplitterDistance = 211
        Me.SplitContainer2.TabIndex = 0
        '
        'grpOptions
        '
        Me.grpOptions.Controls.Add(Me.TableLayoutPanel2)
        Me.grpOptions.Controls.Add(Me.chkSwap)
        Me.grpOptions.Controls.Add(Me.nmRotate)
        Me.grpOptions.Controls.Add(Me.lblRotate)
        Me.grpOptions.Controls.Add(Me.txtSplines)
        Me.grpOptions.Controls.Add(Me.Label2)
        Me.grpOptions.Controls.Add(Me.chkTexts)
        Me.grpOptions.Controls.Add(Me.nmTesselation)
        Me.grpOptions.Controls.Add(Me.Label7)
        Me.grpOptions.Controls.Add(Me.nmCurveSegments)
        Me.grpOptions.Controls.Add(Me.Label6)
        Me.grpOptions.Controls.Add(Me.chkHatching)
        Me.grpOptions.Location = New System.Drawing.Point(3, 0)
        Me.grpOptions.Name = "grpOptions"
        Me.grpOptions.Size = New System.Drawing.Size(205, 424)
        Me.grpOptions.TabIndex = 11
        Me.grpOptions.TabStop = False
        Me.grpOptions.Text = "Options"
        '
        'grpCoord
        '
        Me.grpCoord.Controls.Add(Me.rbImperial)
        Me.grpCoord.Controls.Add(Me.rbMetric)
        Me.grpCoord.Controls.Add(Me.Check2D)
        Me.grpCoord.Controls.Add(Me.nmScale)
        Me.grpCoord.Controls.Add(Me.lblScale)
        Me.grpCoord.Controls.Add(Me.Label4)
        Me.grpCoord.Controls.Add(Me.Label3)
        Me.grpCoord.Controls.Add(Me.Label1)
        Me.grpCoord.Controls.Add(Me.TxtZOffset)
        Me.grpCoord.Controls.Add(Me.TxtYOffset)
        Me.grpCoord.Controls.Add(Me.TxtXOffset)
        Me.grpCoord.Location = New System.Drawing.Point(3, 0)
        Me.grpCoord.Name = "grpCoord"
        Me.grpCoord.Size = New System.Drawing.Size(208, 424)
        Me.grpCoord.TabIndex = 0
        Me.grpCoord.TabStop = False
        Me.grpCoord.Text = "Options"
        '
        'rbImperial
        '
        Me.rbImperial.AutoSize = True
        Me.rbImperial.Location = New System.Drawing.Point(109, 45)
        Me.rbImperial.Name = "rbImperial"
        Me.rbImperial.Size = New System.Drawing.Size(51, 17)
        Me.rbImperial.TabIndex = 10
        Me.rbImperial.Text = "Feet"
        Me.rbImperial.UseVisualStyleBackColor = True
        '
        'rbMetric
        '
        Me.rbMetric.AutoSize = True
        Me.rbMetric.Checked = True
        Me.rbMetric.Location = New System.Drawing.Point(17, 45)
        Me.rbMetric.Name = "rbMetric"
        Me.rbMetric.Size = New System.Drawing.Size(82, 17)
        Me.rbMetric.TabIndex = 9
        Me.rbMetric.TabStop = True
        Me.rbMetric.Text = "Centimetres"
        Me.rbMetric.UseVisualStyleBackColor = True
        '
        'Check2D
        '
        Me.Check2D.AutoSize = True
        Me.Check2D.Location = New System.Drawing.Point(17, 186)
        Me.Check2D.Name = "Check2D"
        Me.Check2D.Size = New System.Drawing.Size(127, 17)
        Me.Check2D.TabIndex = 8
        Me.Check2D.Text = "Force Import in 2D Only"
        Me.Check2D.UseVisualStyleBackColor = True
        '
        'nmScale
        '
        Me.nmScale.DecimalPlaces = 3
        Me.nmScale.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.nmScale.Location = New System.Drawing.Point(159, 225)
        Me.nmScale.Name = "nmScale"
        Me.nmScale.Size = New System.Drawing.Size(96, 20)
        Me.nmScale.TabIndex = 7
        Me.nmScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmScale.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblScale
        '
        Me.lblScale.AutoSize = True
        Me.lblScale.Location = New System.Drawing.Point(14, 227)
        Me.lblScale.Name = "lblScale"
        Me.lblScale.Size = New System.Drawing.Size(37, 13)
        Me.lblScale.TabIndex = 3
        Me.lblScale.Text = "Scale"
        '
        'chkSwap
        '
        Me.chkSwap.AutoSize = True
        Me.chkSwap.Location = New System.Drawing.Point(22, 48)
        Me.chkSwap.Name = "chkSwap"
        Me.chkSwap.Size = New System.Drawing.Size(171, 17)
        Me.chkSwap.TabIndex = 26
        Me.chkSwap.Text = "Swap Z Elevation with Y Position"
        Me.chkSwap.UseVisualStyleBackColor = True
        '
        'nmRotate
        '
        Me.nmRotate.DecimalPlaces = 1
        Me.nmRotate.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nmRotate.Location = New System.Drawing.Point(70, 97)
        Me.nmRotate.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.nmRotate.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.nmRotate.Name = "nmRotate"
        Me.nmRotate.Size = New System.Drawing.Size(123, 20)
        Me.nmRotate.TabIndex = 23
        Me.nmRotate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRotate
        '
        Me.lblRotate.Location = New System.Drawing.Point(22, 101)
        Me.lblRotate.Name = "lblRotate"
        Me.lblRotate.Size = New System.Drawing.Size(52, 12)
        Me.lblRotate.TabIndex = 22
        Me.lblRotate.Text = "Rotate 0"
        '
        'txtSplines
        '
        Me.txtSplines.Location = New System.Drawing.Point(147, 125)
        Me.txtSplines.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtSplines.Name = "txtSplines"
        Me.txtSplines.Size = New System.Drawing.Size(46, 20)
        Me.txtSplines.TabIndex = 16
        Me.txtSplines.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSplines.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(92, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Splines"
        '
        'chkTexts
        '
        Me.chkTexts.AutoSize = True
        Me.chkTexts.Location = New System.Drawing.Point(19, 326)
        Me.chkTexts.Name = "chkTexts"
        Me.chkTexts.Size = New System.Drawing.Size(128, 17)
        Me.chkTexts.TabIndex = 14
        Me.chkTexts.Text = "Texts to Annotations"
        Me.chkTexts.UseVisualStyleBackColor = True
        '
        'nmTesselation
        '
        Me.nmTesselation.DecimalPlaces = 1
        Me.nmTesselation.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.nmTesselation.Location = New System.Drawing.Point(120, 150)
        Me.nmTesselation.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nmTesselation.Name = "nmTesselation"
        Me.nmTesselation.Size = New System.Drawing.Size(73, 20)
        Me.nmTesselation.TabIndex = 20
        Me.nmTesselation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmTesselation.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Minimum Lines M"
        '
        'nmCurveSegments
        '
        Me.nmCurveSegments.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nmCurveSegments.Location = New System.Drawing.Point(120, 176)
        Me.nmCurveSegments.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nmCurveSegments.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nmCurveSegments.Name = "nmCurveSegments"
        Me.nmCurveSegments.Size = New System.Drawing.Size(73, 20)
        Me.nmCurveSegments.TabIndex = 18
        Me.nmCurveSegments.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmCurveSegments.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Smoothing factor"
        '
        'chkHatching
        '
        Me.chkHatching.AutoSize = True
        Me.chkHatching.Location = New System.Drawing.Point(19, 307)
        Me.chkHatching.Name = "chkHatching"
        Me.chkHatching.Size = New System.Drawing.Size(96, 17)
        Me.chkHatching.TabIndex = 13
        Me.chkHatching.Text = "Show Hatches"
        Me.chkHatching.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ChkCreatePSLayers, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ChkUseFileName, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.rbMergeAllLayers, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.rbSplitByColors, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.rbSplitByNames, 0, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 360)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(185, 61)
        Me.TableLayoutPanel2.TabIndex = 27
        '
        'ChkCreatePSLayers
        '
        Me.ChkCreatePSLayers.AutoSize = True
        Me.ChkCreatePSLayers.Enabled = False
        Me.ChkCreatePSLayers.Location = New System.Drawing.Point(3, 3)
        Me.ChkCreatePSLayers.Name = "ChkCreatePSLayers"
        Me.ChkCreatePSLayers.Size = New System.Drawing.Size(182, 17)
        Me.ChkCreatePSLayers.TabIndex = 24
        Me.ChkCreatePSLayers.Text = "Create Print Surface Layers only"
        Me.ChkCreatePSLayers.UseVisualStyleBackColor = True
        '
        'ChkUseFileName
        '
        Me.ChkUseFileName.AutoSize = True
        Me.ChkUseFileName.Checked = True
        Me.ChkUseFileName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkUseFileName.Location = New System.Drawing.Point(3, 15)
        Me.ChkUseFileName.Name = "ChkUseFileName"
        Me.ChkUseFileName.Size = New System.Drawing.Size(142, 17)
        Me.ChkUseFileName.TabIndex = 25
        Me.ChkUseFileName.Text = "Group name = File name"
        Me.ChkUseFileName.UseVisualStyleBackColor = True
        '
        'rbMergeAllLayers
        '
        Me.rbMergeAllLayers.AutoSize = True
        Me.rbMergeAllLayers.Checked = True
        Me.rbMergeAllLayers.Location = New System.Drawing.Point(3, 27)
        Me.rbMergeAllLayers.Name = "rbMergeAllLayers"
        Me.rbMergeAllLayers.Size = New System.Drawing.Size(169, 17)
        Me.rbMergeAllLayers.TabIndex = 1
        Me.rbMergeAllLayers.TabStop = True
        Me.rbMergeAllLayers.Text = "Merge all layers together"
        Me.rbMergeAllLayers.UseVisualStyleBackColor = True
        '
        'rbSplitByColors
        '
        Me.rbSplitByColors.AutoSize = True
        Me.rbSplitByColors.Location = New System.Drawing.Point(3, 39)
        Me.rbSplitByColors.Name = "rbSplitByColors"
        Me.rbSplitByColors.Size = New System.Drawing.Size(159, 17)
        Me.rbSplitByColors.TabIndex = 2
        Me.rbSplitByColors.Text = "Split layers into colors"
        Me.rbSplitByColors.UseVisualStyleBackColor = True
        '
        'rbSplitByNames
        '
        Me.rbSplitByNames.AutoSize = True
        Me.rbSplitByNames.Enabled = False
        Me.rbSplitByNames.Location = New System.Drawing.Point(3, 51)
        Me.rbSplitByNames.Name = "rbSplitByNames"
        Me.rbSplitByNames.Size = New System.Drawing.Size(157, 17)
        Me.rbSplitByNames.TabIndex = 3
        Me.rbSplitByNames.Text = "Split layers into names"
        Me.rbSplitByNames.UseVisualStyleBackColor = True
        '
        'frmImport
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(929, 489)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Import)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmImport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import/Export DXF settings"
        Me.grpSurfaces.ResumeLayout(False)
        CType(Me.nmTransparency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCentreline.ResumeLayout(False)
        Me.grpCentreline.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.grpOptions.ResumeLayout(False)
        Me.grpOptions.PerformLayout()
        Me.grpCoord.ResumeLayout(False)
        Me.grpCoord.PerformLayout()
        CType(Me.nmScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmRotate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSplines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmTesselation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmCurveSegments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents TxtZOffset As System.Windows.Forms.TextBox
    Public WithEvents TxtYOffset As System.Windows.Forms.TextBox
    Public WithEvents TxtXOffset As System.Windows.Forms.TextBox
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents Import As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpSurfaces As System.Windows.Forms.GroupBox
    Friend WithEvents nmTransparency As System.Windows.Forms.NumericUpDown
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents grpCentreline As System.Windows.Forms.GroupBox
    Public WithEvents ChkCentreLinesAsReference As System.Windows.Forms.CheckBox
    Public WithEvents chkImportSolids As System.Windows.Forms.CheckBox
    Public WithEvents chkImportCentreLines As System.Windows.Forms.CheckBox
    Public WithEvents chkWireframedOnly As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents ChkMergeSolids As System.Windows.Forms.CheckBox
    Friend WithEvents chkLayers As System.Windows.Forms.CheckedListBox
    Friend WithEvents ChkAllLayers As System.Windows.Forms.CheckBox

    Public WithEvents ChkUseColor As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents grpOptions As GroupBox
    Friend WithEvents grpCoord As GroupBox
    Friend WithEvents rbImperial As RadioButton
    Friend WithEvents rbMetric As RadioButton
    Friend WithEvents Check2D As CheckBox
    Friend WithEvents nmScale As NumericUpDown
    Public WithEvents lblScale As Label
    Friend WithEvents chkSwap As CheckBox
    Friend WithEvents nmRotate As NumericUpDown
    Public WithEvents lblRotate As Label
    Friend WithEvents txtSplines As NumericUpDown
    Public WithEvents Label2 As Label
    Public WithEvents chkTexts As CheckBox
    Friend WithEvents nmTesselation As NumericUpDown
    Public WithEvents Label7 As Label
    Friend WithEvents nmCurveSegments As NumericUpDown
    Public WithEvents Label6 As Label
    Public WithEvents chkHatching As CheckBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents ChkCreatePSLayers As CheckBox
    Friend WithEvents ChkUseFileName As CheckBox
    Friend WithEvents rbMergeAllLayers As RadioButton
    Friend WithEvents rbSplitByColors As RadioButton
    Friend WithEvents rbSplitByNames As RadioButton
End Class
