<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVentLogGraph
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
        Me.VentLogGraph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Combo_RecordTypeAutoFill = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ChartTitle = New System.Windows.Forms.Label()
        Me.DateTo = New System.Windows.Forms.DateTimePicker()
        Me.DateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetChartType = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetColumnChart = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetLineChart = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetAreaChart = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditColoursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundLowerColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultColoursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrimaryAxisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomaticToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondaryAxisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomaticToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetSecondaryScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointSize = New System.Windows.Forms.ToolStripComboBox()
        Me.ShowPointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HidePointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineSizeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineSize = New System.Windows.Forms.ToolStripComboBox()
        Me.ColumnWidthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnWidth = New System.Windows.Forms.ToolStripComboBox()
        Me.AutomaticToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FontColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.VentLogGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'VentLogGraph
        '
        Me.VentLogGraph.ContextMenuStrip = Me.ContextMenuStrip1
        Me.VentLogGraph.Location = New System.Drawing.Point(11, 61)
        Me.VentLogGraph.Name = "VentLogGraph"
        Me.VentLogGraph.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Grayscale
        Me.VentLogGraph.ForeColor = System.Drawing.Color.Black
        Me.VentLogGraph.BackColor = System.Drawing.Color.White
        Me.VentLogGraph.Size = New System.Drawing.Size(932, 572)
        Me.VentLogGraph.TabIndex = 10
        '
        'Combo_RecordTypeAutoFill
        '
        Me.Combo_RecordTypeAutoFill.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_RecordTypeAutoFill.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Combo_RecordTypeAutoFill.Location = New System.Drawing.Point(415, 36)
        Me.Combo_RecordTypeAutoFill.Name = "Combo_RecordTypeAutoFill"
        Me.Combo_RecordTypeAutoFill.Size = New System.Drawing.Size(102, 21)
        Me.Combo_RecordTypeAutoFill.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(335, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Station Number"
        '
        'ChartTitle
        '
        Me.ChartTitle.AutoSize = True
        Me.ChartTitle.Location = New System.Drawing.Point(595, 39)
        Me.ChartTitle.Name = "ChartTitle"
        Me.ChartTitle.Size = New System.Drawing.Size(10, 13)
        Me.ChartTitle.TabIndex = 7
        Me.ChartTitle.Text = "-"
        '
        'DateTo
        '
        Me.DateTo.Location = New System.Drawing.Point(243, 36)
        Me.DateTo.Name = "DateTo"
        Me.DateTo.Size = New System.Drawing.Size(82, 21)
        Me.DateTo.TabIndex = 6
        '
        'DateFrom
        '
        Me.DateFrom.Location = New System.Drawing.Point(75, 36)
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.Size = New System.Drawing.Size(82, 21)
        Me.DateFrom.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Date From"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(209, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "To:"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.SetChartType, Me.CreateImageToolStripMenuItem, Me.EditColoursToolStripMenuItem, Me.ToolStripMenuItem1, Me.DefaultColoursToolStripMenuItem, Me.ScaleToolStripMenuItem, Me.PrimaryAxisToolStripMenuItem, Me.AutomaticToolStripMenuItem, Me.SetScaleToolStripMenuItem, Me.SecondaryAxisToolStripMenuItem, Me.AutomaticToolStripMenuItem1, Me.SetSecondaryScaleToolStripMenuItem, Me.PointSizeToolStripMenuItem, Me.PointSize, Me.ShowPointsToolStripMenuItem, Me.HidePointsToolStripMenuItem, Me.LineSizeToolStripMenuItem1, Me.LineSize, Me.ColumnWidthToolStripMenuItem, Me.ColumnWidth, Me.AutomaticToolStripMenuItem2, Me.FontColourToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 342)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'SetChartType
        '
        Me.SetChartType.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetColumnChart, Me.SetLineChart, Me.SetAreaChart})
        Me.SetChartType.Name = "SetChartType"
        Me.SetChartType.Size = New System.Drawing.Size(180, 22)
        Me.SetChartType.Text = "Set Chart Type"
        '
        'SetColumnChart
        '
        Me.SetColumnChart.Name = "SetColumnChart"
        Me.SetColumnChart.Size = New System.Drawing.Size(117, 22)
        Me.SetColumnChart.Text = "Column"
        '
        'SetLineChart
        '
        Me.SetLineChart.Name = "SetLineChart"
        Me.SetLineChart.Size = New System.Drawing.Size(117, 22)
        Me.SetLineChart.Text = "Line"
        '
        'SetAreaChart
        '
        Me.SetAreaChart.Name = "SetAreaChart"
        Me.SetAreaChart.Size = New System.Drawing.Size(117, 22)
        Me.SetAreaChart.Text = "Area"
        '
        'CreateImageToolStripMenuItem
        '
        Me.CreateImageToolStripMenuItem.Name = "CreateImageToolStripMenuItem"
        Me.CreateImageToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CreateImageToolStripMenuItem.Text = "Create Image"
        '
        'EditColoursToolStripMenuItem
        '
        Me.EditColoursToolStripMenuItem.Name = "EditColoursToolStripMenuItem"
        Me.EditColoursToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EditColoursToolStripMenuItem.Text = "Colours"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackgroundLowerColourToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem1.Text = "Background"
        '
        'BackgroundLowerColourToolStripMenuItem
        '
        Me.BackgroundLowerColourToolStripMenuItem.Name = "BackgroundLowerColourToolStripMenuItem"
        Me.BackgroundLowerColourToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.BackgroundLowerColourToolStripMenuItem.Text = "Colour"
        '
        'DefaultColoursToolStripMenuItem
        '
        Me.DefaultColoursToolStripMenuItem.Name = "DefaultColoursToolStripMenuItem"
        Me.DefaultColoursToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DefaultColoursToolStripMenuItem.Text = "Default"
        '
        'ScaleToolStripMenuItem
        '
        Me.ScaleToolStripMenuItem.Name = "ScaleToolStripMenuItem"
        Me.ScaleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ScaleToolStripMenuItem.Text = "Scale"
        '
        'PrimaryAxisToolStripMenuItem
        '
        Me.PrimaryAxisToolStripMenuItem.Name = "PrimaryAxisToolStripMenuItem"
        Me.PrimaryAxisToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PrimaryAxisToolStripMenuItem.Text = "Primary Axis"
        '
        'AutomaticToolStripMenuItem
        '
        Me.AutomaticToolStripMenuItem.Name = "AutomaticToolStripMenuItem"
        Me.AutomaticToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AutomaticToolStripMenuItem.Text = "Automatic"
        '
        'SetScaleToolStripMenuItem
        '
        Me.SetScaleToolStripMenuItem.Name = "SetScaleToolStripMenuItem"
        Me.SetScaleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SetScaleToolStripMenuItem.Text = "Set Scale"
        '
        'SecondaryAxisToolStripMenuItem
        '
        Me.SecondaryAxisToolStripMenuItem.Name = "SecondaryAxisToolStripMenuItem"
        Me.SecondaryAxisToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SecondaryAxisToolStripMenuItem.Text = "Secondary Axis"
        '
        'AutomaticToolStripMenuItem1
        '
        Me.AutomaticToolStripMenuItem1.Name = "AutomaticToolStripMenuItem1"
        Me.AutomaticToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.AutomaticToolStripMenuItem1.Text = "Automatic"
        '
        'SetSecondaryScaleToolStripMenuItem
        '
        Me.SetSecondaryScaleToolStripMenuItem.Name = "SetSecondaryScaleToolStripMenuItem"
        Me.SetSecondaryScaleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SetSecondaryScaleToolStripMenuItem.Text = "Set Scale"
        '
        'PointSizeToolStripMenuItem
        '
        Me.PointSizeToolStripMenuItem.Name = "PointSizeToolStripMenuItem"
        Me.PointSizeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PointSizeToolStripMenuItem.Text = "Point Size"
        '
        'PointSize
        '
        Me.PointSize.DropDownWidth = 50
        Me.PointSize.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.PointSize.Name = "PointSize"
        Me.PointSize.Size = New System.Drawing.Size(121, 23)
        Me.PointSize.Text = "1"
        '
        'ShowPointsToolStripMenuItem
        '
        Me.ShowPointsToolStripMenuItem.Name = "ShowPointsToolStripMenuItem"
        Me.ShowPointsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ShowPointsToolStripMenuItem.Text = "Show Points"
        '
        'HidePointsToolStripMenuItem
        '
        Me.HidePointsToolStripMenuItem.Name = "HidePointsToolStripMenuItem"
        Me.HidePointsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HidePointsToolStripMenuItem.Text = "Hide Points"
        '
        'LineSizeToolStripMenuItem1
        '
        Me.LineSizeToolStripMenuItem1.Name = "LineSizeToolStripMenuItem1"
        Me.LineSizeToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.LineSizeToolStripMenuItem1.Text = "Line Size"
        '
        'LineSize
        '
        Me.LineSize.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.LineSize.Name = "LineSize"
        Me.LineSize.Size = New System.Drawing.Size(121, 23)
        Me.LineSize.Text = "1"
        '
        'ColumnWidthToolStripMenuItem
        '
        Me.ColumnWidthToolStripMenuItem.Name = "ColumnWidthToolStripMenuItem"
        Me.ColumnWidthToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ColumnWidthToolStripMenuItem.Text = "Column Width"
        '
        'ColumnWidth
        '
        Me.ColumnWidth.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100"})
        Me.ColumnWidth.Name = "ColumnWidth"
        Me.ColumnWidth.Size = New System.Drawing.Size(121, 23)
        Me.ColumnWidth.Text = "Automatic"
        '
        'AutomaticToolStripMenuItem2
        '
        Me.AutomaticToolStripMenuItem2.Name = "AutomaticToolStripMenuItem2"
        Me.AutomaticToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.AutomaticToolStripMenuItem2.Text = "Automatic"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(523, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Chart Title:"
        '
        'FontColourToolStripMenuItem
        '
        Me.FontColourToolStripMenuItem.Name = "FontColourToolStripMenuItem"
        Me.FontColourToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FontColourToolStripMenuItem.Text = "Font Colour"
        '
        'frmVentLogGraph
        '
        Me.ClientSize = New System.Drawing.Size(947, 662)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VentLogGraph)
        Me.Controls.Add(Me.Combo_RecordTypeAutoFill)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ChartTitle)
        Me.Controls.Add(Me.DateTo)
        Me.Controls.Add(Me.DateFrom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Name = "frmVentLogGraph"
        CType(Me.VentLogGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents VentLogGraph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Combo_RecordTypeAutoFill As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ChartTitle As System.Windows.Forms.Label
    Friend WithEvents DateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetChartType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetColumnChart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetLineChart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetAreaChart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditColoursToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundLowerColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultColoursToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrimaryAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomaticToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomaticToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetSecondaryScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ShowPointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HidePointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineSizeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ColumnWidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnWidth As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents AutomaticToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FontColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
