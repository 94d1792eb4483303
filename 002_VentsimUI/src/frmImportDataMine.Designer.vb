<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportDataMine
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

    Public WithEvents TxtZOffset As TextBox
    Public WithEvents TxtYOffset As TextBox
    Public WithEvents TxtXOffset As TextBox
    Public WithEvents Cancel As Button
    Public WithEvents Import As Button
    Public WithEvents Label4 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label1 As Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.grpCoord = New System.Windows.Forms.GroupBox()
        Me.rbImperial = New System.Windows.Forms.RadioButton()
        Me.rbMetric = New System.Windows.Forms.RadioButton()
        Me.Check2D = New System.Windows.Forms.CheckBox()
        Me.nmScale = New System.Windows.Forms.NumericUpDown()
        Me.lblScale = New System.Windows.Forms.Label()
        Me.chkSwap = New System.Windows.Forms.CheckBox()
        Me.nmRotate = New System.Windows.Forms.NumericUpDown()
        Me.lblRotate = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.grpCoord.SuspendLayout()
        CType(Me.nmScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmRotate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtZOffset
        '
        Me.TxtZOffset.Location = New System.Drawing.Point(150, 135)
        Me.TxtZOffset.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtZOffset.Name = "TxtZOffset"
        Me.TxtZOffset.Size = New System.Drawing.Size(132, 23)
        Me.TxtZOffset.TabIndex = 14
        '
        'TxtYOffset
        '
        Me.TxtYOffset.Location = New System.Drawing.Point(150, 76)
        Me.TxtYOffset.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtYOffset.Name = "TxtYOffset"
        Me.TxtYOffset.Size = New System.Drawing.Size(132, 23)
        Me.TxtYOffset.TabIndex = 13
        '
        'TxtXOffset
        '
        Me.TxtXOffset.Location = New System.Drawing.Point(150, 17)
        Me.TxtXOffset.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtXOffset.Name = "TxtXOffset"
        Me.TxtXOffset.Size = New System.Drawing.Size(132, 23)
        Me.TxtXOffset.TabIndex = 12
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(383, 143)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(95, 31)
        Me.Cancel.TabIndex = 11
        Me.Cancel.Text = "Cancel"
        '
        'Import
        '
        Me.Import.Location = New System.Drawing.Point(383, 96)
        Me.Import.Margin = New System.Windows.Forms.Padding(4)
        Me.Import.Name = "Import"
        Me.Import.Size = New System.Drawing.Size(95, 31)
        Me.Import.TabIndex = 10
        Me.Import.Text = "Import"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 139)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Z Offset (m)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 80)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Y Offset (m)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 21)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "X Offset (m)"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.grpCoord)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer2.Size = New System.Drawing.Size(517, 301)
        Me.SplitContainer2.SplitterDistance = 180
        Me.SplitContainer2.TabIndex = 15
        '
        'grpCoord
        '
        Me.grpCoord.Controls.Add(Me.Cancel)
        Me.grpCoord.Controls.Add(Me.Import)
        Me.grpCoord.Controls.Add(Me.Label3)
        Me.grpCoord.Controls.Add(Me.rbImperial)
        Me.grpCoord.Controls.Add(Me.Label4)
        Me.grpCoord.Controls.Add(Me.TxtZOffset)
        Me.grpCoord.Controls.Add(Me.Label1)
        Me.grpCoord.Controls.Add(Me.TxtYOffset)
        Me.grpCoord.Controls.Add(Me.TxtXOffset)
        Me.grpCoord.Controls.Add(Me.rbMetric)
        Me.grpCoord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCoord.Location = New System.Drawing.Point(0, 0)
        Me.grpCoord.Name = "grpCoord"
        Me.grpCoord.Size = New System.Drawing.Size(517, 180)
        Me.grpCoord.TabIndex = 0
        Me.grpCoord.TabStop = False
        Me.grpCoord.Text = "2. Coord System"
        '
        'rbImperial
        '
        Me.rbImperial.AutoSize = True
        Me.rbImperial.Location = New System.Drawing.Point(383, 47)
        Me.rbImperial.Margin = New System.Windows.Forms.Padding(4)
        Me.rbImperial.Name = "rbImperial"
        Me.rbImperial.Size = New System.Drawing.Size(114, 19)
        Me.rbImperial.TabIndex = 2
        Me.rbImperial.Text = "Imperial (ft, ac, lb)"
        Me.rbImperial.UseVisualStyleBackColor = True
        '
        'rbMetric
        '
        Me.rbMetric.AutoSize = True
        Me.rbMetric.Checked = True
        Me.rbMetric.Location = New System.Drawing.Point(383, 20)
        Me.rbMetric.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMetric.Name = "rbMetric"
        Me.rbMetric.Size = New System.Drawing.Size(118, 19)
        Me.rbMetric.TabIndex = 1
        Me.rbMetric.TabStop = True
        Me.rbMetric.Text = "Metric (m, m², kg)"
        Me.rbMetric.UseVisualStyleBackColor = True
        '
        'Check2D
        '
        Me.Check2D.AutoSize = True
        Me.Check2D.Checked = True
        Me.Check2D.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check2D.Location = New System.Drawing.Point(7, 38)
        Me.Check2D.Margin = New System.Windows.Forms.Padding(4)
        Me.Check2D.Name = "Check2D"
        Me.Check2D.Size = New System.Drawing.Size(237, 19)
        Me.Check2D.TabIndex = 1
        Me.Check2D.Text = "2D Import (remove all Z coordinate values)"
        Me.Check2D.ThreeState = True
        Me.ToolTip1.SetToolTip(Me.Check2D, "Some Datamine files have all 3 coordinates X,Y,Z. This option forces the Z values" &
        " to be zero (a common planar value).")
        Me.Check2D.UseVisualStyleBackColor = True
        '
        'nmScale
        '
        Me.nmScale.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nmScale.DecimalPlaces = 2
        Me.nmScale.Location = New System.Drawing.Point(12, 6)
        Me.nmScale.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmScale.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.nmScale.Name = "nmScale"
        Me.nmScale.Size = New System.Drawing.Size(102, 23)
        Me.nmScale.TabIndex = 2
        Me.nmScale.Value = New Decimal(New Integer() {100, 0, 0, 131072})
        '
        'lblScale
        '
        Me.lblScale.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblScale.AutoSize = True
        Me.lblScale.Location = New System.Drawing.Point(120, 10)
        Me.lblScale.Name = "lblScale"
        Me.lblScale.Size = New System.Drawing.Size(71, 22)
        Me.lblScale.TabIndex = 3
        Me.lblScale.Text = "Scale (m)"
        Me.lblScale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSwap
        '
        Me.chkSwap.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkSwap.AutoSize = True
        Me.chkSwap.Location = New System.Drawing.Point(293, 10)
        Me.chkSwap.Name = "chkSwap"
        Me.chkSwap.Size = New System.Drawing.Size(132, 19)
        Me.chkSwap.TabIndex = 2
        Me.chkSwap.Text = "Swap Y && Z coords"
        Me.chkSwap.UseVisualStyleBackColor = True
        '
        'nmRotate
        '
        Me.nmRotate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.nmRotate.DecimalPlaces = 2
        Me.nmRotate.Location = New System.Drawing.Point(12, 34)
        Me.nmRotate.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.nmRotate.Minimum = New Decimal(New Integer() {360, 0, 0, -2147483648})
        Me.nmRotate.Name = "nmRotate"
        Me.nmRotate.Size = New System.Drawing.Size(102, 23)
        Me.nmRotate.TabIndex = 4
        '
        'lblRotate
        '
        Me.lblRotate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblRotate.AutoSize = True
        Me.lblRotate.Location = New System.Drawing.Point(120, 39)
        Me.lblRotate.Name = "lblRotate"
        Me.lblRotate.Size = New System.Drawing.Size(67, 21)
        Me.lblRotate.TabIndex = 3
        Me.lblRotate.Text = "Rotate (°)"
        Me.lblRotate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Check2D, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.nmRotate, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRotate, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.nmScale, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.chkSwap, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblScale, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(517, 117)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'frmImportDataMine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 301)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportDataMine"
        Me.Text = "Datamine Import Preferences"
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.grpCoord.ResumeLayout(False)
        Me.grpCoord.PerformLayout()
        CType(Me.nmScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmRotate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents grpCoord As GroupBox
    Friend WithEvents rbImperial As RadioButton
    Friend WithEvents rbMetric As RadioButton
    Friend WithEvents Check2D As CheckBox
    Friend WithEvents nmScale As NumericUpDown
    Public WithEvents lblScale As Label
    Friend WithEvents chkSwap As CheckBox
    Friend WithEvents nmRotate As NumericUpDown
    Public WithEvents lblRotate As Label
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
End Class
