<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmVentLogDataView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.ChartTitle = New System.Windows.Forms.Label()
        Me.DateTo = New System.Windows.Forms.DateTimePicker()
        Me.DateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VLDataGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FilterDate = New System.Windows.Forms.CheckBox()
        Me.EditRecord = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.RecordID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordedBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.VLDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChartTitle
        '
        Me.ChartTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.ChartTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ChartTitle.Location = New System.Drawing.Point(0, 0)
        Me.ChartTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ChartTitle.Name = "ChartTitle"
        Me.ChartTitle.Size = New System.Drawing.Size(1328, 29)
        Me.ChartTitle.TabIndex = 6
        Me.ChartTitle.Text = "Ventilation Log Data"
        Me.ChartTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTo
        '
        Me.DateTo.Location = New System.Drawing.Point(296, 31)
        Me.DateTo.Name = "DateTo"
        Me.DateTo.Size = New System.Drawing.Size(151, 21)
        Me.DateTo.TabIndex = 25
        '
        'DateFrom
        '
        Me.DateFrom.Location = New System.Drawing.Point(296, 4)
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.Size = New System.Drawing.Size(151, 21)
        Me.DateFrom.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(236, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "End Date:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(233, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Start Date:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VLDataGrid
        '
        Me.VLDataGrid.AllowUserToAddRows = False
        Me.VLDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VLDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.VLDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VLDataGrid.Location = New System.Drawing.Point(0, 59)
        Me.VLDataGrid.Name = "VLDataGrid"
        Me.VLDataGrid.Size = New System.Drawing.Size(1328, 650)
        Me.VLDataGrid.TabIndex = 21
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MinePropID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ABC"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Item_Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RecordedBy"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Recorded By"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TimeStamp"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date/Time"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "IdIndex2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Record Type"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Value"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Comments"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'FilterDate
        '
        Me.FilterDate.AutoSize = True
        Me.FilterDate.Location = New System.Drawing.Point(8, 6)
        Me.FilterDate.Name = "FilterDate"
        Me.FilterDate.Size = New System.Drawing.Size(219, 17)
        Me.FilterDate.TabIndex = 26
        Me.FilterDate.Text = "Show Data for the Specified Date Range"
        Me.FilterDate.UseVisualStyleBackColor = True
        '
        'EditRecord
        '
        Me.EditRecord.HeaderText = "Edit"
        Me.EditRecord.Name = "EditRecord"
        '
        'RecordID
        '
        Me.RecordID.DataPropertyName = "RecordID"
        Me.RecordID.HeaderText = "RecordID"
        Me.RecordID.Name = "RecordID"
        Me.RecordID.Visible = False
        '
        'RecordedBy
        '
        Me.RecordedBy.DataPropertyName = "RecordedBy"
        Me.RecordedBy.HeaderText = "Recorded By"
        Me.RecordedBy.Name = "RecordedBy"
        '
        'DateTime
        '
        Me.DateTime.DataPropertyName = "DateTime"
        Me.DateTime.HeaderText = "Date/Time"
        Me.DateTime.Name = "DateTime"
        '
        'RecordType
        '
        Me.RecordType.DataPropertyName = "RecordType"
        Me.RecordType.HeaderText = "Record Type"
        Me.RecordType.Name = "RecordType"
        '
        'RecordValue
        '
        Me.RecordValue.DataPropertyName = "RecordValue"
        Me.RecordValue.HeaderText = "Value"
        Me.RecordValue.Name = "RecordValue"
        '
        'Units
        '
        Me.Units.DataPropertyName = "Units"
        Me.Units.HeaderText = "Units"
        Me.Units.Name = "Units"
        '
        'Comment
        '
        Me.Comment.DataPropertyName = "Comment"
        Me.Comment.HeaderText = "Comment"
        Me.Comment.Name = "Comment"
        '
        'frmVentLogDataView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1328, 709)
        Me.Controls.Add(Me.VLDataGrid)
        Me.Controls.Add(Me.FilterDate)
        Me.Controls.Add(Me.DateTo)
        Me.Controls.Add(Me.DateFrom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ChartTitle)
        Me.Name = "frmVentLogDataView"
        Me.Text = "Ventilation Log Data"
        CType(Me.VLDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChartTitle As Label
    Friend WithEvents DateTo As DateTimePicker
    Friend WithEvents DateFrom As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents VLDataGrid As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents FilterDate As CheckBox
    Friend WithEvents EditRecord As DataGridViewButtonColumn
    Friend WithEvents RecordID As DataGridViewTextBoxColumn
    Friend WithEvents RecordedBy As DataGridViewTextBoxColumn
    Friend WithEvents DateTime As DataGridViewTextBoxColumn
    Friend WithEvents RecordType As DataGridViewTextBoxColumn
    Friend WithEvents RecordValue As DataGridViewTextBoxColumn
    Friend WithEvents Units As DataGridViewTextBoxColumn
    Friend WithEvents Comment As DataGridViewTextBoxColumn
End Class
