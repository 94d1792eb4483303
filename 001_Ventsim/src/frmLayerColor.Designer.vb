<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLayerColor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLayerColor))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.DataGridLayer = New System.Windows.Forms.DataGridView
        Me.MenuStripEx1 = New VentsimUI.MenuStripEx
        Me.ShowAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HeadName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clnOn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        CType(Me.DataGridLayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStripEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridLayer
        '
        Me.DataGridLayer.AllowUserToAddRows = False
        Me.DataGridLayer.AllowUserToResizeColumns = False
        Me.DataGridLayer.AllowUserToResizeRows = False
        Me.DataGridLayer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridLayer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HeadName, Me.Column1, Me.clnOn})
        Me.DataGridLayer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridLayer.Location = New System.Drawing.Point(0, 24)
        Me.DataGridLayer.Name = "DataGridLayer"
        Me.DataGridLayer.RowHeadersDefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridLayer.RowHeadersDefaultCellStyle.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridLayer.RowHeadersDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridLayer.RowHeadersDefaultCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DataGridLayer.RowHeadersDefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridLayer.RowHeadersDefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridLayer.RowHeadersWidth = 17
        Me.DataGridLayer.ShowEditingIcon = False
        Me.DataGridLayer.Size = New System.Drawing.Size(234, 219)
        Me.DataGridLayer.TabIndex = 0
        '
        'MenuStripEx1
        '
        Me.MenuStripEx1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStripEx1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripEx1.Name = "MenuStripEx1"
        Me.MenuStripEx1.Size = New System.Drawing.Size(234, 24)
        Me.MenuStripEx1.TabIndex = 1
        Me.MenuStripEx1.Text = "MenuStripEx1"
        '
        'ShowAllToolStripMenuItem
        '
        Me.ShowAllToolStripMenuItem.Name = "ShowAllToolStripMenuItem"
        Me.ShowAllToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ShowAllToolStripMenuItem.Text = "&Highlight Layer"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowAllToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripMenuItem1.Text = "&View"
        '
        'HeadName
        '
        Me.HeadName.HeaderText = "Layer"
        Me.HeadName.Name = "HeadName"
        Me.HeadName.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Color"
        Me.Column1.Name = "Column1"
        '
        'clnOn
        '
        Me.clnOn.HeaderText = "On"
        Me.clnOn.Name = "clnOn"
        Me.clnOn.Width = 50
        '
        'frmLayerColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(234, 243)
        Me.Controls.Add(Me.DataGridLayer)
        Me.Controls.Add(Me.MenuStripEx1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStripEx1
        Me.Name = "frmLayerColor"
        Me.Text = "Layer Visibility"
        CType(Me.DataGridLayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStripEx1.ResumeLayout(False)
        Me.MenuStripEx1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents DataGridLayer As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStripEx1 As VentsimUI.MenuStripEx
    Friend WithEvents ShowAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnOn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
