<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgExport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.txtTextDataSize = New System.Windows.Forms.TextBox()
        Me.txtTextNodeSize = New System.Windows.Forms.TextBox()
        Me.txtTextAirwaySize = New System.Windows.Forms.TextBox()
        Me.txtNodeSize = New System.Windows.Forms.TextBox()
        Me.txtArrowSize = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ChkVisible = New System.Windows.Forms.CheckBox()
        Me.ChkExportSolids = New System.Windows.Forms.CheckBox()
        Me.ChkCentrelines = New System.Windows.Forms.CheckBox()
        Me.ChkNameText = New System.Windows.Forms.CheckBox()
        Me.ChkNodes = New System.Windows.Forms.CheckBox()
        Me.ChkDataText = New System.Windows.Forms.CheckBox()
        Me.ChkArrows = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ChkReferences = New System.Windows.Forms.CheckBox()
        Me.chkArrowSolid = New System.Windows.Forms.CheckBox()
        Me.ChkDataBoxes = New System.Windows.Forms.CheckBox()
        Me.ChkAlignTextWAirways = New System.Windows.Forms.CheckBox()
        Me.chkSelected = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(77, 327)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(144, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(66, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.Location = New System.Drawing.Point(75, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(66, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'txtTextDataSize
        '
        Me.txtTextDataSize.Location = New System.Drawing.Point(205, 152)
        Me.txtTextDataSize.Name = "txtTextDataSize"
        Me.txtTextDataSize.Size = New System.Drawing.Size(49, 20)
        Me.txtTextDataSize.TabIndex = 49
        Me.txtTextDataSize.Text = "1.7"
        '
        'txtTextNodeSize
        '
        Me.txtTextNodeSize.Location = New System.Drawing.Point(205, 126)
        Me.txtTextNodeSize.Name = "txtTextNodeSize"
        Me.txtTextNodeSize.Size = New System.Drawing.Size(49, 20)
        Me.txtTextNodeSize.TabIndex = 50
        Me.txtTextNodeSize.Text = "1.7"
        '
        'txtTextAirwaySize
        '
        Me.txtTextAirwaySize.Location = New System.Drawing.Point(205, 100)
        Me.txtTextAirwaySize.Name = "txtTextAirwaySize"
        Me.txtTextAirwaySize.Size = New System.Drawing.Size(49, 20)
        Me.txtTextAirwaySize.TabIndex = 47
        Me.txtTextAirwaySize.Text = "1.7"
        '
        'txtNodeSize
        '
        Me.txtNodeSize.Location = New System.Drawing.Point(205, 74)
        Me.txtNodeSize.Name = "txtNodeSize"
        Me.txtNodeSize.Size = New System.Drawing.Size(49, 20)
        Me.txtNodeSize.TabIndex = 44
        Me.txtNodeSize.Text = "1"
        '
        'txtArrowSize
        '
        Me.txtArrowSize.Location = New System.Drawing.Point(205, 48)
        Me.txtArrowSize.Name = "txtArrowSize"
        Me.txtArrowSize.Size = New System.Drawing.Size(49, 20)
        Me.txtArrowSize.TabIndex = 38
        Me.txtArrowSize.Text = "1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Multiplier for Legacy Arrowhead:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(78, 155)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(121, 13)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Multiplier for Data Text:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(78, 129)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(121, 13)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Multiplier for Node Text:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(78, 103)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Multiplier for Name Text:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(94, 77)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(105, 13)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "Multiplier for Nodes:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(183, 13)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Multiple for Mesh Lines and Buttresses:"
        '
        'ChkVisible
        '
        Me.ChkVisible.AutoSize = True
        Me.ChkVisible.Location = New System.Drawing.Point(60, 243)
        Me.ChkVisible.Name = "ChkVisible"
        Me.ChkVisible.Size = New System.Drawing.Size(93, 17)
        Me.ChkVisible.TabIndex = 54
        Me.ChkVisible.Text = "Visible Layers"
        Me.ChkVisible.UseVisualStyleBackColor = True
        '
        'ChkExportSolids
        '
        Me.ChkExportSolids.Checked = True
        Me.ChkExportSolids.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkExportSolids.Location = New System.Drawing.Point(159, 243)
        Me.ChkExportSolids.Name = "ChkExportSolids"
        Me.ChkExportSolids.Size = New System.Drawing.Size(92, 28)
        Me.ChkExportSolids.TabIndex = 55
        Me.ChkExportSolids.Text = "Solids, Walls, Seals, etc"
        Me.ChkExportSolids.UseVisualStyleBackColor = True
        '
        'ChkCentrelines
        '
        Me.ChkCentrelines.AutoSize = True
        Me.ChkCentrelines.Location = New System.Drawing.Point(60, 26)
        Me.ChkCentrelines.Name = "ChkCentrelines"
        Me.ChkCentrelines.Size = New System.Drawing.Size(70, 17)
        Me.ChkCentrelines.TabIndex = 36
        Me.ChkCentrelines.Text = "Airways"
        Me.ChkCentrelines.UseVisualStyleBackColor = True
        '
        'ChkNameText
        '
        Me.ChkNameText.AutoSize = True
        Me.ChkNameText.Location = New System.Drawing.Point(60, 92)
        Me.ChkNameText.Name = "ChkNameText"
        Me.ChkNameText.Size = New System.Drawing.Size(75, 17)
        Me.ChkNameText.TabIndex = 37
        Me.ChkNameText.Text = "Name Text"
        Me.ChkNameText.UseVisualStyleBackColor = True
        '
        'ChkNodes
        '
        Me.ChkNodes.AutoSize = True
        Me.ChkNodes.Location = New System.Drawing.Point(60, 59)
        Me.ChkNodes.Name = "ChkNodes"
        Me.ChkNodes.Size = New System.Drawing.Size(58, 17)
        Me.ChkNodes.TabIndex = 39
        Me.ChkNodes.Text = "Nodes"
        Me.ChkNodes.UseVisualStyleBackColor = True
        '
        'ChkDataText
        '
        Me.ChkDataText.AutoSize = True
        Me.ChkDataText.Location = New System.Drawing.Point(60, 125)
        Me.ChkDataText.Name = "ChkDataText"
        Me.ChkDataText.Size = New System.Drawing.Size(73, 17)
        Me.ChkDataText.TabIndex = 40
        Me.ChkDataText.Text = "Data Text"
        Me.ChkDataText.UseVisualStyleBackColor = True
        '
        'ChkArrows
        '
        Me.ChkArrows.AutoSize = True
        Me.ChkArrows.Location = New System.Drawing.Point(60, 158)
        Me.ChkArrows.Name = "ChkArrows"
        Me.ChkArrows.Size = New System.Drawing.Size(105, 17)
        Me.ChkArrows.TabIndex = 41
        Me.ChkArrows.Text = "Arrows/Annotion"
        Me.ChkArrows.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkReferences)
        Me.GroupBox1.Controls.Add(Me.chkArrowSolid)
        Me.GroupBox1.Controls.Add(Me.ChkDataBoxes)
        Me.GroupBox1.Controls.Add(Me.ChkAlignTextWAirways)
        Me.GroupBox1.Controls.Add(Me.chkSelected)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ChkVisible)
        Me.GroupBox1.Controls.Add(Me.ChkExportSolids)
        Me.GroupBox1.Controls.Add(Me.ChkCentrelines)
        Me.GroupBox1.Controls.Add(Me.ChkNameText)
        Me.GroupBox1.Controls.Add(Me.ChkNodes)
        Me.GroupBox1.Controls.Add(Me.ChkDataText)
        Me.GroupBox1.Controls.Add(Me.ChkArrows)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.txtTextDataSize)
        Me.GroupBox1.Controls.Add(Me.txtTextNodeSize)
        Me.GroupBox1.Controls.Add(Me.txtTextAirwaySize)
        Me.GroupBox1.Controls.Add(Me.txtNodeSize)
        Me.GroupBox1.Controls.Add(Me.txtArrowSize)
        Me.GroupBox1.Location = New System.Drawing.Point(87, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(299, 311)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Export Options"
        '
        'ChkReferences
        '
        Me.ChkReferences.AutoSize = True
        Me.ChkReferences.Checked = True
        Me.ChkReferences.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkReferences.Location = New System.Drawing.Point(60, 260)
        Me.ChkReferences.Name = "ChkReferences"
        Me.ChkReferences.Size = New System.Drawing.Size(79, 17)
        Me.ChkReferences.TabIndex = 64
        Me.ChkReferences.Text = "References"
        Me.ChkReferences.UseVisualStyleBackColor = True
        '
        'chkArrowSolid
        '
        Me.chkArrowSolid.Checked = True
        Me.chkArrowSolid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkArrowSolid.Location = New System.Drawing.Point(178, 174)
        Me.chkArrowSolid.Name = "chkArrowSolid"
        Me.chkArrowSolid.Size = New System.Drawing.Size(100, 31)
        Me.chkArrowSolid.TabIndex = 63
        Me.chkArrowSolid.Text = "Solid arrowheads"
        Me.chkArrowSolid.UseVisualStyleBackColor = True
        '
        'ChkDataBoxes
        '
        Me.ChkDataBoxes.AutoSize = True
        Me.ChkDataBoxes.Checked = True
        Me.ChkDataBoxes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkDataBoxes.Location = New System.Drawing.Point(78, 215)
        Me.ChkDataBoxes.Name = "ChkDataBoxes"
        Me.ChkDataBoxes.Size = New System.Drawing.Size(117, 17)
        Me.ChkDataBoxes.TabIndex = 62
        Me.ChkDataBoxes.Text = "Data Text Box Line"
        Me.ChkDataBoxes.UseVisualStyleBackColor = True
        '
        'ChkAlignTextWAirways
        '
        Me.ChkAlignTextWAirways.AutoSize = True
        Me.ChkAlignTextWAirways.Checked = True
        Me.ChkAlignTextWAirways.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAlignTextWAirways.Location = New System.Drawing.Point(78, 192)
        Me.ChkAlignTextWAirways.Name = "ChkAlignTextWAirways"
        Me.ChkAlignTextWAirways.Size = New System.Drawing.Size(124, 17)
        Me.ChkAlignTextWAirways.TabIndex = 61
        Me.ChkAlignTextWAirways.Text = "Align Text with Airway"
        Me.ChkAlignTextWAirways.UseVisualStyleBackColor = True
        '
        'chkSelected
        '
        Me.chkSelected.AutoSize = True
        Me.chkSelected.Location = New System.Drawing.Point(60, 277)
        Me.chkSelected.Name = "chkSelected"
        Me.chkSelected.Size = New System.Drawing.Size(92, 17)
        Me.chkSelected.TabIndex = 60
        Me.chkSelected.Text = "Selected View"
        Me.chkSelected.UseVisualStyleBackColor = True
        '
        'dlgExport
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(286, 365)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = Global.VentsimUI.My.Resources.Resources.VentsimToolBoxIcon
        Me.Name = "dlgExport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export DXF Options"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents txtTextDataSize As System.Windows.Forms.TextBox
    Friend WithEvents txtTextNodeSize As System.Windows.Forms.TextBox
    Friend WithEvents txtTextAirwaySize As System.Windows.Forms.TextBox
    Friend WithEvents txtNodeSize As System.Windows.Forms.TextBox
    Friend WithEvents txtArrowSize As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ChkVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ChkExportSolids As System.Windows.Forms.CheckBox
    Friend WithEvents ChkCentrelines As System.Windows.Forms.CheckBox
    Friend WithEvents ChkNameText As System.Windows.Forms.CheckBox
    Friend WithEvents ChkNodes As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDataText As System.Windows.Forms.CheckBox
    Friend WithEvents ChkArrows As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkReferences As CheckBox
    Friend WithEvents chkArrowSolid As CheckBox
    Friend WithEvents ChkDataBoxes As CheckBox
    Friend WithEvents ChkAlignTextWAirways As CheckBox
    Friend WithEvents chkSelected As CheckBox
End Class
