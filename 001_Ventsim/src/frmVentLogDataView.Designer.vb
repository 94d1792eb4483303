<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVentLogDataView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVentLogDataView))
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FilterDate = New System.Windows.Forms.CheckBox()
        Me.VLDataGrid = New System.Windows.Forms.DataGridView()
        Me.EditRecord = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.RecordID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordedBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Units = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTo = New System.Windows.Forms.DateTimePicker()
        Me.DateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChartTitle = New System.Windows.Forms.Label()
        Me.refreshButton = New System.Windows.Forms.Button()
        CType(Me.VLDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Recorded By"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date / Time"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data Value"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Recorded By"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'FilterDate
        '
        Me.FilterDate.AutoSize = True
        Me.FilterDate.Location = New System.Drawing.Point(39, 41)
        Me.FilterDate.Name = "FilterDate"
        Me.FilterDate.Size = New System.Drawing.Size(110, 17)
        Me.FilterDate.TabIndex = 20
        Me.FilterDate.Text = "Filter Date Between"
        Me.FilterDate.UseVisualStyleBackColor = True
        '
        'VLDataGrid
        '
        Me.VLDataGrid.AllowUserToAddRows = False
        Me.VLDataGrid.AllowUserToDeleteRows = False
        Me.VLDataGrid.AllowUserToResizeColumns = False
        Me.VLDataGrid.AllowUserToResizeRows = False
        Me.VLDataGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.VLDataGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.VLDataGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
        Me.VLDataGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.VLDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EditRecord, Me.RecordID, Me.RecordedBy, Me.DateTime, Me.RecordType, Me.RecordValue, Me.Units, Me.Comment})
        Me.VLDataGrid.Location = New System.Drawing.Point(9, 64)
        Me.VLDataGrid.Name = "VLDataGrid"
        Me.VLDataGrid.ReadOnly = True
        Me.VLDataGrid.RowHeadersVisible = False
        Me.VLDataGrid.RowHeadersWidth = 10
        Me.VLDataGrid.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.VLDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VLDataGrid.Size = New System.Drawing.Size(445, 138)
        Me.VLDataGrid.TabIndex = 26
        '
        'EditRecord
        '
        Me.EditRecord.HeaderText = ""
        Me.EditRecord.MinimumWidth = 26
        Me.EditRecord.Name = "EditRecord"
        Me.EditRecord.ReadOnly = True
        Me.EditRecord.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EditRecord.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EditRecord.Width = 26
        '
        'RecordID
        '
        Me.RecordID.HeaderText = "Record ID"
        Me.RecordID.Name = "RecordID"
        Me.RecordID.ReadOnly = True
        '
        'RecordedBy
        '
        Me.RecordedBy.HeaderText = "Recorded By"
        Me.RecordedBy.MinimumWidth = 60
        Me.RecordedBy.Name = "RecordedBy"
        Me.RecordedBy.ReadOnly = True
        Me.RecordedBy.Width = 80
        '
        'DateTime
        '
        Me.DateTime.HeaderText = "Date / Time"
        Me.DateTime.Name = "DateTime"
        Me.DateTime.ReadOnly = True
        '
        'RecordType
        '
        Me.RecordType.HeaderText = "Data Type"
        Me.RecordType.Name = "RecordType"
        Me.RecordType.ReadOnly = True
        '
        'RecordValue
        '
        Me.RecordValue.HeaderText = "Data Value"
        Me.RecordValue.Name = "RecordValue"
        Me.RecordValue.ReadOnly = True
        '
        'Units
        '
        Me.Units.HeaderText = "Units"
        Me.Units.Name = "Units"
        Me.Units.ReadOnly = True
        '
        'Comment
        '
        Me.Comment.HeaderText = "Comment"
        Me.Comment.Name = "Comment"
        Me.Comment.ReadOnly = True
        '
        'DateTo
        '
        Me.DateTo.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DateTo.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTo.Location = New System.Drawing.Point(246, 39)
        Me.DateTo.Name = "DateTo"
        Me.DateTo.Size = New System.Drawing.Size(199, 20)
        Me.DateTo.TabIndex = 30
        Me.DateTo.Value = New Date(2015, 1, 21, 0, 0, 0, 0)
        '
        'DateFrom
        '
        Me.DateFrom.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DateFrom.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateFrom.Location = New System.Drawing.Point(23, 39)
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.Size = New System.Drawing.Size(199, 20)
        Me.DateFrom.TabIndex = 31
        Me.DateFrom.Value = New Date(2015, 1, 21, 0, 0, 0, 0)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(227, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "to"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "/"
        '
        'ChartTitle
        '
        Me.ChartTitle.AutoSize = True
        Me.ChartTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ChartTitle.Location = New System.Drawing.Point(3, 8)
        Me.ChartTitle.Name = "ChartTitle"
        Me.ChartTitle.Size = New System.Drawing.Size(166, 29)
        Me.ChartTitle.TabIndex = 32
        Me.ChartTitle.Text = "Site Details"
        '
        'refreshButton
        '
        Me.refreshButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.refreshButton.Location = New System.Drawing.Point(380, 37)
        Me.refreshButton.Name = "refreshButton"
        Me.refreshButton.Size = New System.Drawing.Size(70, 23)
        Me.refreshButton.TabIndex = 36
        Me.refreshButton.Text = "Refresh"
        Me.refreshButton.UseVisualStyleBackColor = True
        '
        'frmVentLogDataView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 216)
        Me.Controls.Add(Me.refreshButton)
        Me.Controls.Add(Me.ChartTitle)
        Me.Controls.Add(Me.DateFrom)
        Me.Controls.Add(Me.DateTo)
        Me.Controls.Add(Me.VLDataGrid)
        Me.Controls.Add(Me.FilterDate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmVentLogDataView"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ventilation Log"
        CType(Me.VLDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilterDate As System.Windows.Forms.CheckBox
    Friend WithEvents VLDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents EditRecord As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents RecordID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecordedBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecordType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecordValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Units As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChartTitle As System.Windows.Forms.Label
    Friend WithEvents refreshButton As System.Windows.Forms.Button
End Class
