<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVMS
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
        Me.components = New System.ComponentModel.Container
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.datePick = New System.Windows.Forms.DateTimePicker
        Me.cmbViewRegion = New System.Windows.Forms.ComboBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.txtVMSFile = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnFind = New System.Windows.Forms.Button
        Me.UpdateModel = New System.Windows.Forms.Button
        Me.BtnUpdateGrid = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.nmRadius = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.nmRadius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1293, 242)
        Me.DataGridView1.TabIndex = 0
        '
        'datePick
        '
        Me.datePick.CustomFormat = "yyyy M d H:m:s:f"
        Me.datePick.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.datePick.Location = New System.Drawing.Point(5, 49)
        Me.datePick.Name = "datePick"
        Me.datePick.ShowUpDown = True
        Me.datePick.Size = New System.Drawing.Size(116, 20)
        Me.datePick.TabIndex = 3
        Me.datePick.Value = New Date(2007, 11, 12, 20, 46, 48, 631)
        '
        'cmbViewRegion
        '
        Me.cmbViewRegion.FormattingEnabled = True
        Me.cmbViewRegion.Location = New System.Drawing.Point(5, 8)
        Me.cmbViewRegion.Name = "cmbViewRegion"
        Me.cmbViewRegion.Size = New System.Drawing.Size(116, 21)
        Me.cmbViewRegion.TabIndex = 4
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = ".v"
        Me.OpenFileDialog1.Filter = "Minename files|*.v"
        '
        'txtVMSFile
        '
        Me.txtVMSFile.Location = New System.Drawing.Point(148, 49)
        Me.txtVMSFile.Name = "txtVMSFile"
        Me.txtVMSFile.Size = New System.Drawing.Size(310, 20)
        Me.txtVMSFile.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Minename"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, -3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Filter Property"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Maximum Datetime"
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(464, 46)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(77, 23)
        Me.btnFind.TabIndex = 9
        Me.btnFind.Text = "Find File"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'UpdateModel
        '
        Me.UpdateModel.Location = New System.Drawing.Point(205, 87)
        Me.UpdateModel.Name = "UpdateModel"
        Me.UpdateModel.Size = New System.Drawing.Size(330, 31)
        Me.UpdateModel.TabIndex = 10
        Me.UpdateModel.Text = "Update Model"
        Me.UpdateModel.UseVisualStyleBackColor = True
        '
        'BtnUpdateGrid
        '
        Me.BtnUpdateGrid.Location = New System.Drawing.Point(600, 8)
        Me.BtnUpdateGrid.Name = "BtnUpdateGrid"
        Me.BtnUpdateGrid.Size = New System.Drawing.Size(109, 26)
        Me.BtnUpdateGrid.TabIndex = 11
        Me.BtnUpdateGrid.Text = "Update Grid"
        Me.BtnUpdateGrid.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.nmRadius)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BtnUpdateGrid)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtVMSFile)
        Me.SplitContainer1.Panel1.Controls.Add(Me.UpdateModel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnFind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmbViewRegion)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.datePick)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1293, 361)
        Me.SplitContainer1.SplitterDistance = 117
        Me.SplitContainer1.TabIndex = 12
        '
        'nmRadius
        '
        Me.nmRadius.Location = New System.Drawing.Point(148, 10)
        Me.nmRadius.Name = "nmRadius"
        Me.nmRadius.Size = New System.Drawing.Size(120, 20)
        Me.nmRadius.TabIndex = 43
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(145, -3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Radius From Class"
        '
        'frmVMS
        '
        Me.ClientSize = New System.Drawing.Size(1293, 361)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "frmVMS"
        Me.Text = "VMS Filter Data"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.nmRadius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents datePick As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbViewRegion As System.Windows.Forms.ComboBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtVMSFile As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents UpdateModel As System.Windows.Forms.Button
    Friend WithEvents BtnUpdateGrid As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents nmRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
