<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EditUnitConversions
    Inherits System.Windows.Forms.Form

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
        Me.Panel_Title = New System.Windows.Forms.Panel()
        Me.Panel_DataTable = New System.Windows.Forms.Panel()
        Me.DataGrid_Conversions = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ID = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnitName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Symbol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DecimalPoints = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Multiplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Addition = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Currency = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Test = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel_DataTable.SuspendLayout()
        CType(Me.DataGrid_Conversions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Title
        '
        Me.Panel_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Title.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Title.Name = "Panel_Title"
        Me.Panel_Title.Size = New System.Drawing.Size(584, 26)
        Me.Panel_Title.TabIndex = 0
        '
        'Panel_DataTable
        '
        Me.Panel_DataTable.Controls.Add(Me.DataGrid_Conversions)
        Me.Panel_DataTable.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel_DataTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_DataTable.Location = New System.Drawing.Point(0, 26)
        Me.Panel_DataTable.Name = "Panel_DataTable"
        Me.Panel_DataTable.Size = New System.Drawing.Size(584, 238)
        Me.Panel_DataTable.TabIndex = 2
        '
        'DataGrid_Conversions
        '
        Me.DataGrid_Conversions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.UnitName, Me.Symbol, Me.DecimalPoints, Me.Multiplier, Me.Addition, Me.Currency, Me.Test})
        Me.DataGrid_Conversions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid_Conversions.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid_Conversions.Name = "DataGrid_Conversions"
        Me.DataGrid_Conversions.Size = New System.Drawing.Size(584, 208)
        Me.DataGrid_Conversions.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 208)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(584, 30)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(80, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(111, 24)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.Location = New System.Drawing.Point(385, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(111, 24)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Cancel"
        '
        'ID
        '
        Me.ID.HeaderText = "Used"
        Me.ID.Name = "ID"
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'UnitName
        '
        Me.UnitName.HeaderText = "Unit Name"
        Me.UnitName.Name = "UnitName"
        Me.UnitName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Symbol
        '
        Me.Symbol.HeaderText = "Symbol"
        Me.Symbol.Name = "Symbol"
        '
        'DecimalPoints
        '
        Me.DecimalPoints.HeaderText = "Decimal Pts"
        Me.DecimalPoints.Name = "DecimalPoints"
        '
        'Multiplier
        '
        Me.Multiplier.HeaderText = "Multiplier"
        Me.Multiplier.Name = "Multiplier"
        '
        'Addition
        '
        Me.Addition.HeaderText = "Offset"
        Me.Addition.Name = "Addition"
        '
        'Currency
        '
        Me.Currency.HeaderText = "Currency"
        Me.Currency.Name = "Currency"
        '
        'Test
        '
        Me.Test.HeaderText = "Test"
        Me.Test.Name = "Test"
        Me.Test.ToolTipText = "Testing the column"
        '
        'EditUnitConversions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 264)
        Me.Controls.Add(Me.Panel_DataTable)
        Me.Controls.Add(Me.Panel_Title)
        Me.Name = "EditUnitConversions"
        Me.Text = "Editing Unit Conversions"
        Me.Panel_DataTable.ResumeLayout(False)
        CType(Me.DataGrid_Conversions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel_Title As Panel
    Friend WithEvents Panel_DataTable As Panel
    Friend WithEvents DataGrid_Conversions As DataGridView
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents ID As DataGridViewCheckBoxColumn
    Friend WithEvents UnitName As DataGridViewTextBoxColumn
    Friend WithEvents Symbol As DataGridViewTextBoxColumn
    Friend WithEvents DecimalPoints As DataGridViewTextBoxColumn
    Friend WithEvents Multiplier As DataGridViewTextBoxColumn
    Friend WithEvents Addition As DataGridViewTextBoxColumn
    Friend WithEvents Currency As DataGridViewCheckBoxColumn
    Friend WithEvents Test As DataGridViewTextBoxColumn
End Class
