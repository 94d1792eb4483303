<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgTrackTimes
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.txtTrackName = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Graph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.txtVehicleName = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SetHourlyIntervals = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.FillGaps = New System.Windows.Forms.Button()
        Me.DataEntryGridDevExpress = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.IntervalStartColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IntervalEndColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TrafficCountColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SpeedColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.txtTrackName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVehicleName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryGridDevExpress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTrackName
        '
        Me.txtTrackName.Location = New System.Drawing.Point(108, 13)
        Me.txtTrackName.Name = "txtTrackName"
        Me.txtTrackName.Properties.ReadOnly = True
        Me.txtTrackName.Size = New System.Drawing.Size(304, 22)
        Me.txtTrackName.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(52, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Track: "
        '
        'Graph
        '
        Me.Graph.BorderlineWidth = 2
        Me.Graph.BorderSkin.BackSecondaryColor = System.Drawing.SystemColors.Menu
        ChartArea1.Name = "ChartArea1"
        Me.Graph.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Graph.Legends.Add(Legend1)
        Me.Graph.Location = New System.Drawing.Point(18, 281)
        Me.Graph.Name = "Graph"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.Graph.Series.Add(Series1)
        Me.Graph.Size = New System.Drawing.Size(760, 221)
        Me.Graph.TabIndex = 8
        Me.Graph.Text = "Chart1"
        '
        'txtVehicleName
        '
        Me.txtVehicleName.Location = New System.Drawing.Point(477, 13)
        Me.txtVehicleName.Name = "txtVehicleName"
        Me.txtVehicleName.Properties.ReadOnly = True
        Me.txtVehicleName.Size = New System.Drawing.Size(197, 22)
        Me.txtVehicleName.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(411, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Vehicle:  "
        '
        'SetHourlyIntervals
        '
        Me.SetHourlyIntervals.Location = New System.Drawing.Point(673, 13)
        Me.SetHourlyIntervals.Name = "SetHourlyIntervals"
        Me.SetHourlyIntervals.Size = New System.Drawing.Size(95, 41)
        Me.SetHourlyIntervals.TabIndex = 10
        Me.SetHourlyIntervals.Text = "Set Hourly Intervals"
        Me.SetHourlyIntervals.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Interval Start"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Interval End"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Traffic Count (# machines)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button4.Location = New System.Drawing.Point(711, 519)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 40)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "OK"
        '
        'Button5
        '
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.Location = New System.Drawing.Point(620, 519)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 40)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Cancel"
        '
        'FillGaps
        '
        Me.FillGaps.Location = New System.Drawing.Point(18, 241)
        Me.FillGaps.Name = "FillGaps"
        Me.FillGaps.Size = New System.Drawing.Size(157, 34)
        Me.FillGaps.TabIndex = 13
        Me.FillGaps.Text = "Fill Gaps With Same Value"
        Me.FillGaps.UseVisualStyleBackColor = True
        '
        'DataEntryGridDevExpress
        '
        Me.DataEntryGridDevExpress.Location = New System.Drawing.Point(18, 41)
        Me.DataEntryGridDevExpress.MainView = Me.GridView1
        Me.DataEntryGridDevExpress.Name = "DataEntryGridDevExpress"
        Me.DataEntryGridDevExpress.Size = New System.Drawing.Size(756, 194)
        Me.DataEntryGridDevExpress.TabIndex = 32
        Me.DataEntryGridDevExpress.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.IntervalStartColumn, Me.IntervalEndColumn, Me.TrafficCountColumn, Me.SpeedColumn})
        Me.GridView1.GridControl = Me.DataEntryGridDevExpress
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'IntervalStartColumn
        '
        Me.IntervalStartColumn.Caption = "Interval Start"
        Me.IntervalStartColumn.FieldName = "IntervalStart"
        Me.IntervalStartColumn.MinWidth = 25
        Me.IntervalStartColumn.Name = "IntervalStartColumn"
        Me.IntervalStartColumn.Visible = True
        Me.IntervalStartColumn.VisibleIndex = 0
        Me.IntervalStartColumn.Width = 94
        '
        'IntervalEndColumn
        '
        Me.IntervalEndColumn.Caption = "Interval End"
        Me.IntervalEndColumn.FieldName = "IntervalEnd"
        Me.IntervalEndColumn.MinWidth = 25
        Me.IntervalEndColumn.Name = "IntervalEndColumn"
        Me.IntervalEndColumn.Visible = True
        Me.IntervalEndColumn.VisibleIndex = 1
        Me.IntervalEndColumn.Width = 94
        '
        'TrafficCountColumn
        '
        Me.TrafficCountColumn.Caption = "Traffic Count (# machines)"
        Me.TrafficCountColumn.FieldName = "TrackMachineCount"
        Me.TrafficCountColumn.MinWidth = 25
        Me.TrafficCountColumn.Name = "TrafficCountColumn"
        Me.TrafficCountColumn.Visible = True
        Me.TrafficCountColumn.VisibleIndex = 2
        Me.TrafficCountColumn.Width = 94
        '
        'SpeedColumn
        '
        Me.SpeedColumn.Caption = "Speed Reduction (%)"
        Me.SpeedColumn.FieldName = "DerateFraction"
        Me.SpeedColumn.MinWidth = 25
        Me.SpeedColumn.Name = "SpeedColumn"
        Me.SpeedColumn.Visible = True
        Me.SpeedColumn.VisibleIndex = 3
        Me.SpeedColumn.Width = 94
        '
        'dlgTrackTimes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(790, 565)
        Me.Controls.Add(Me.DataEntryGridDevExpress)
        Me.Controls.Add(Me.FillGaps)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.SetHourlyIntervals)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtVehicleName)
        Me.Controls.Add(Me.Graph)
        Me.Controls.Add(Me.txtTrackName)
        Me.Controls.Add(Me.Label6)
        Me.Name = "dlgTrackTimes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pick Times"
        CType(Me.txtTrackName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVehicleName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryGridDevExpress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTrackName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Graph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents txtVehicleName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SetHourlyIntervals As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents FillGaps As System.Windows.Forms.Button
    Friend WithEvents DataEntryGridDevExpress As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents IntervalStartColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IntervalEndColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TrafficCountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SpeedColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
