<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportDataMine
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
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtZOffset
        '
        Me.TxtZOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtZOffset.Location = New System.Drawing.Point(78, 50)
        Me.TxtZOffset.Name = "TxtZOffset"
        Me.TxtZOffset.Size = New System.Drawing.Size(100, 20)
        Me.TxtZOffset.TabIndex = 24
        Me.TxtZOffset.Text = "0"
        '
        'TxtYOffset
        '
        Me.TxtYOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtYOffset.Location = New System.Drawing.Point(78, 27)
        Me.TxtYOffset.Name = "TxtYOffset"
        Me.TxtYOffset.Size = New System.Drawing.Size(100, 20)
        Me.TxtYOffset.TabIndex = 23
        Me.TxtYOffset.Text = "0"
        '
        'TxtXOffset
        '
        Me.TxtXOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtXOffset.Location = New System.Drawing.Point(78, 4)
        Me.TxtXOffset.Name = "TxtXOffset"
        Me.TxtXOffset.Size = New System.Drawing.Size(100, 20)
        Me.TxtXOffset.TabIndex = 22
        Me.TxtXOffset.Text = "0"
        '
        'Cancel
        '
        Me.Cancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Location = New System.Drawing.Point(184, 103)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(2)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.TabStop = False
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'Import
        '
        Me.Import.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Import.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Import.Location = New System.Drawing.Point(87, 103)
        Me.Import.Margin = New System.Windows.Forms.Padding(2)
        Me.Import.Name = "Import"
        Me.Import.Text = "Import File"
        Me.Import.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 18)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Z Offset:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 18)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Y Offset:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 18)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "X Offset:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Panel1.Controls.Add(Me.grpCoord)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer2.Size = New System.Drawing.Size(272, 126)
        Me.SplitContainer2.SplitterDistance = 183
        Me.SplitContainer2.SplitterWidth = 2
        Me.SplitContainer2.TabIndex = 24
        '
        'grpCoord
        '
        Me.grpCoord.Controls.Add(Me.rbImperial)
        Me.grpCoord.Controls.Add(Me.rbMetric)
        Me.grpCoord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCoord.Location = New System.Drawing.Point(0, 0)
        Me.grpCoord.Name = "grpCoord"
        Me.grpCoord.Size = New System.Drawing.Size(183, 126)
        Me.grpCoord.TabIndex = 17
        Me.grpCoord.TabStop = False
        Me.grpCoord.Text = "Coordinates:"
        '
        'rbImperial
        '
        Me.rbImperial.AutoSize = True
        Me.rbImperial.Location = New System.Drawing.Point(10, 34)
        Me.rbImperial.Name = "rbImperial"
        Me.rbImperial.Size = New System.Drawing.Size(104, 17)
        Me.rbImperial.TabIndex = 22
        Me.rbImperial.Text = "Imperial (Feet)"
        Me.rbImperial.UseVisualStyleBackColor = True
        '
        'rbMetric
        '
        Me.rbMetric.AutoSize = True
        Me.rbMetric.Checked = True
        Me.rbMetric.Location = New System.Drawing.Point(10, 18)
        Me.rbMetric.Name = "rbMetric"
        Me.rbMetric.Size = New System.Drawing.Size(103, 17)
        Me.rbMetric.TabIndex = 21
        Me.rbMetric.TabStop = True
        Me.rbMetric.Text = "Metric (Meters)"
        Me.rbMetric.UseVisualStyleBackColor = True
        '
        'Check2D
        '
        Me.Check2D.AutoSize = True
        Me.Check2D.Location = New System.Drawing.Point(7, 80)
        Me.Check2D.Name = "Check2D"
        Me.Check2D.Size = New System.Drawing.Size(232, 17)
        Me.Check2D.TabIndex = 39
        Me.Check2D.Text = "Suppress 3rd dimension and import as 2D"
        '
        'nmScale
        '
        Me.nmScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmScale.Location = New System.Drawing.Point(78, 28)
        Me.nmScale.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmScale.Name = "nmScale"
        Me.nmScale.Size = New System.Drawing.Size(100, 20)
        Me.nmScale.TabIndex = 24
        Me.nmScale.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblScale
        '
        Me.lblScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScale.Location = New System.Drawing.Point(4, 30)
        Me.lblScale.Name = "lblScale"
        Me.lblScale.Size = New System.Drawing.Size(60, 18)
        Me.lblScale.TabIndex = 30
        Me.lblScale.Text = "Scale:"
        Me.lblScale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkSwap
        '
        Me.chkSwap.AutoSize = True
        Me.chkSwap.Location = New System.Drawing.Point(7, 103)
        Me.chkSwap.Name = "chkSwap"
        Me.chkSwap.Size = New System.Drawing.Size(116, 17)
        Me.chkSwap.TabIndex = 40
        Me.chkSwap.Text = "Swap Y/Z Coord."
        '
        'nmRotate
        '
        Me.nmRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmRotate.Location = New System.Drawing.Point(78, 6)
        Me.nmRotate.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.nmRotate.Minimum = New Decimal(New Integer() {360, 0, 0, -2147483648})
        Me.nmRotate.Name = "nmRotate"
        Me.nmRotate.Size = New System.Drawing.Size(100, 20)
        Me.nmRotate.TabIndex = 25
        '
        'lblRotate
        '
        Me.lblRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRotate.Location = New System.Drawing.Point(4, 8)
        Me.lblRotate.Name = "lblRotate"
        Me.lblRotate.Size = New System.Drawing.Size(71, 18)
        Me.lblRotate.TabIndex = 30
        Me.lblRotate.Text = "Rotate:"
        Me.lblRotate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Cancel, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRotate, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Import, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.nmRotate, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.chkSwap, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.nmScale, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TxtYOffset, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Check2D, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TxtZOffset, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TxtXOffset, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblScale, 0, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(87, 126)
        Me.TableLayoutPanel2.TabIndex = 24
        '
        'frmImportDataMine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(272, 126)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmImportDataMine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options for Importing in *.asc Data Format"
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
    Public WithEvents TxtZOffset As System.Windows.Forms.TextBox
    Public WithEvents TxtYOffset As System.Windows.Forms.TextBox
    Public WithEvents TxtXOffset As System.Windows.Forms.TextBox
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents Import As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents grpCoord As System.Windows.Forms.GroupBox
    Friend WithEvents rbImperial As System.Windows.Forms.RadioButton
    Friend WithEvents rbMetric As System.Windows.Forms.RadioButton
    Friend WithEvents Check2D As System.Windows.Forms.CheckBox
    Friend WithEvents nmScale As System.Windows.Forms.NumericUpDown
    Public WithEvents lblScale As System.Windows.Forms.Label
    Friend WithEvents chkSwap As System.Windows.Forms.CheckBox
    Friend WithEvents nmRotate As System.Windows.Forms.NumericUpDown
    Public WithEvents lblRotate As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
End Class
