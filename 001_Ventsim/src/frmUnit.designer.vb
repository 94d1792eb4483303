<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnit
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Datagrid = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.metricUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDecimals = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clnMetric = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ImperialUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDecimals = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Multiplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStripEx1 = New MenuStripEx()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Datagrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MenuStripEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Datagrid)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(845, 380)
        Me.SplitContainer1.SplitterDistance = 322
        Me.SplitContainer1.TabIndex = 0
        '
        'Datagrid
        '
        Me.Datagrid.AllowUserToAddRows = False
        Me.Datagrid.AllowUserToDeleteRows = False
        Me.Datagrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datagrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Number, Me.UnitName, Me.metricUnit, Me.MDecimals, Me.clnMetric, Me.ImperialUnit, Me.IDecimals, Me.Multiplier, Me.MAdd})
        Me.Datagrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Datagrid.Location = New System.Drawing.Point(0, 0)
        Me.Datagrid.Name = "Datagrid"
        Me.Datagrid.Size = New System.Drawing.Size(845, 322)
        Me.Datagrid.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(691, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(154, 54)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK_Button.Location = New System.Drawing.Point(3, 15)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel_Button.Location = New System.Drawing.Point(83, 15)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(68, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Number
        '
        Me.Number.HeaderText = "Number"
        Me.Number.Name = "Number"
        Me.Number.ReadOnly = True
        '
        'UnitName
        '
        DataGridViewCellStyle13.NullValue = Nothing
        Me.UnitName.DefaultCellStyle = DataGridViewCellStyle13
        Me.UnitName.HeaderText = "Unit"
        Me.UnitName.Name = "UnitName"
        '
        'metricUnit
        '
        DataGridViewCellStyle14.NullValue = Nothing
        Me.metricUnit.DefaultCellStyle = DataGridViewCellStyle14
        Me.metricUnit.HeaderText = "Metric"
        Me.metricUnit.Name = "metricUnit"
        '
        'MDecimals
        '
        Me.MDecimals.HeaderText = "M Decimals"
        Me.MDecimals.Name = "MDecimals"
        Me.MDecimals.ToolTipText = "Decimals to show in metric units"
        '
        'clnMetric
        '
        Me.clnMetric.HeaderText = "Metric"
        Me.clnMetric.Name = "clnMetric"
        '
        'ImperialUnit
        '
        DataGridViewCellStyle15.NullValue = Nothing
        Me.ImperialUnit.DefaultCellStyle = DataGridViewCellStyle15
        Me.ImperialUnit.HeaderText = "Imperial"
        Me.ImperialUnit.Name = "ImperialUnit"
        '
        'IDecimals
        '
        Me.IDecimals.HeaderText = "I Decimals"
        Me.IDecimals.Name = "IDecimals"
        '
        'Multiplier
        '
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Multiplier.DefaultCellStyle = DataGridViewCellStyle16
        Me.Multiplier.HeaderText = "Multiplier"
        Me.Multiplier.Name = "Multiplier"
        Me.Multiplier.ToolTipText = "Imperial = Metric * Multiplier"
        '
        'MAdd
        '
        Me.MAdd.HeaderText = "Add"
        Me.MAdd.Name = "MAdd"
        Me.MAdd.ToolTipText = "Imperial = (Metric +Add) * Multiplier"
        '
        'MenuStripEx1
        '
        Me.MenuStripEx1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem})
        Me.MenuStripEx1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripEx1.Name = "MenuStripEx1"
        Me.MenuStripEx1.Size = New System.Drawing.Size(845, 24)
        Me.MenuStripEx1.TabIndex = 1
        Me.MenuStripEx1.Text = "MenuStripEx1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateImageToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CreateImageToolStripMenuItem
        '
        Me.CreateImageToolStripMenuItem.Name = "CreateImageToolStripMenuItem"
        Me.CreateImageToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.CreateImageToolStripMenuItem.Text = "Create Image"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyDataToolStripMenuItem, Me.CopyImageToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CopyDataToolStripMenuItem
        '
        Me.CopyDataToolStripMenuItem.Name = "CopyDataToolStripMenuItem"
        Me.CopyDataToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CopyDataToolStripMenuItem.Text = "Copy data"
        '
        'CopyImageToolStripMenuItem
        '
        Me.CopyImageToolStripMenuItem.Name = "CopyImageToolStripMenuItem"
        Me.CopyImageToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CopyImageToolStripMenuItem.Text = "Copy image"
        '
        'frmUnit
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 404)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStripEx1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStripEx1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUnit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Units"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Datagrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.MenuStripEx1.ResumeLayout(False)
        Me.MenuStripEx1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Datagrid As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents metricUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDecimals As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnMetric As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ImperialUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDecimals As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Multiplier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStripEx1 As MenuStripEx
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
