' Charts the logged readings of one location over a user-chosen date range and lets the user
' restyle the chart or save it as a bitmap. The constructor stores the location, station name and
' connection string. RefreshChart loads a data set for the From/To dates and passes it, with the
' chosen record type and chart type, to PopulateVentLogChart. Changing the From date reloads and
' redraws the chart. Style menu items either change the chart control directly or pass it to
' shared helper routines.
Imports System.Data.OleDb

Imports System.Drawing.Imaging
Imports System.Drawing.Design
Imports System.Drawing
Imports NLog
Imports System.Windows.Forms.DataVisualization.Charting

Public Class frmVentLogGraph
    Dim _LocationID As Integer
    Dim _StationName As String
    Dim ChartSet As Boolean
    Dim _ChartType As DataVisualization.Charting.SeriesChartType

    Dim ChartDataName As String

    ''' <summary>
    ''' Filled by RefreshDataSet and then read by RefreshChart, so it always reflects the dates that
    ''' were in the pickers at the last load.
    ''' </summary>
    Dim DataSetVal As DataSet

    Private Shared logger As NLog.Logger = LogManager.GetCurrentClassLogger()

    Private Sub CreateImageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateImageToolStripMenuItem.Click
        Dim DF As VentsimUI.DialogueForms = New VentsimUI.DialogueForms
        Dim ImageFileName As String
        ' The suggested name is VentDir, then "VL_", then ChartDataName, then ".bmp"; a Nothing
        ' result from the dialog skips the save.
        ImageFileName = String.Concat(VentDir, "VL_", ChartDataName, ".bmp")
        ImageFileName = DF.SaveFileDialog(FileFilterTypeEnum.Images, ImageFileName)
        If ImageFileName IsNot Nothing Then
            VentLogGraph.SaveImage(ImageFileName, Imaging.ImageFormat.Bmp)
        End If

    End Sub


    ''' <summary>
    ''' ChartSet starts False, and the title shows the station name until the user edits it;
    ''' RefreshChart passes that title text on.
    ''' </summary>
    Sub New(LocationIDVal As Integer, StationNameVal As String, ConnectionStringVal As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ChartSet = False
        _LocationID = LocationIDVal
        _StationName = StationNameVal
        ConnectionString = ConnectionStringVal
        ChartTitle.Text = _StationName

    End Sub

    Private Sub SetColumnChart_Click(sender As Object, e As EventArgs) Handles SetColumnChart.Click
        SetChartTypeLocal("COLUMN")
    End Sub

    Public Sub RefreshDataSet()
        DataSetVal = GetDataSet(_LocationID, DateFrom.Value, DateTo.Value, ConnectionString)

    End Sub

    Public Sub RefreshChart()

        ' A picker left at its lower limit is moved to 100 years after that limit for From, or to
        ' 100 years before the upper limit for To. Assigning DateFrom here raises its ValueChanged
        ' handler.
        If DateFrom.Value = DateTimePicker.MinimumDateTime Then DateFrom.Value = DateTimePicker.MinimumDateTime.AddYears(100)
        If DateTo.Value = DateTimePicker.MinimumDateTime Then DateTo.Value = DateTimePicker.MaximumDateTime.AddYears(-100)

        '*** get data
        RefreshDataset()

        ' The record-type combo text and the stored chart type choose what is plotted and how; the
        ' chart control is passed in to be filled.
        Call PopulateVentLogChart(VentLogGraph, _LocationID, DateFrom.Value, DateTo.Value, ConnectionString, ChartTitle.Text, Combo_RecordTypeAutoFill.Text, _ChartType, DataSetVal)

    End Sub
    Private Sub SetLineChart_Click(sender As Object, e As EventArgs) Handles SetLineChart.Click
        SetChartTypeLocal("LINE")
    End Sub

    Private Sub SetAreaChart_Click(sender As Object, e As EventArgs) Handles SetAreaChart.Click
        SetChartTypeLocal("AREA")
    End Sub
    Private Sub BackgroundLowerColourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackgroundLowerColourToolStripMenuItem.Click
        Dim UI As New VentsimUI.UserInterface
        UI.GoCavePaintBoxView.ShowColourPicker(VentLogGraph.BackColor)
    End Sub

    Private Sub DefaultColoursToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DefaultColoursToolStripMenuItem.Click
        VentLogGraph.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub AutomaticToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutomaticToolStripMenuItem.Click
        ' NaN returns this axis maximum to automatic scaling by the chart control.
        VentLogGraph.ChartAreas(0).AxisY2.Maximum = System.Double.NaN
    End Sub

    Private Sub SetScaleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetScaleToolStripMenuItem.Click
        Dim ScaleVal As Double
        ' Input that does not parse as a Double leaves the current maximum unchanged.
        If Double.TryParse(InputBox("Please enter a maximum value for the scale axis", "Set Scale Max to:"), ScaleVal) Then
            VentLogGraph.ChartAreas(0).AxisY2.Maximum = ScaleVal
        End If
    End Sub

    ''' <summary>
    ''' This item clears the primary Y axis maximum, while the item above clears the secondary axis.
    ''' </summary>
    Private Sub AutomaticToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AutomaticToolStripMenuItem1.Click
        VentLogGraph.ChartAreas(0).AxisY.Maximum = System.Double.NaN
    End Sub

    Private Sub SetSecondaryScaleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetSecondaryScaleToolStripMenuItem.Click
        Dim ScaleVal As Double
        If Double.TryParse(InputBox("Please enter a maximum value for the scale axis", "Set Scale Max to:"), ScaleVal) Then
            VentLogGraph.ChartAreas(0).AxisY.Maximum = ScaleVal
        End If
    End Sub

    Private Sub PointSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PointSize.SelectedIndexChanged
        SetPointSize(VentLogGraph, PointSize.Text)
    End Sub

    Private Sub ShowPointsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowPointsToolStripMenuItem.Click
        ShowPoints(VentLogGraph, True)
    End Sub

    Private Sub HidePointsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HidePointsToolStripMenuItem.Click
        ShowPoints(VentLogGraph, False)
    End Sub

    Private Sub DateFrom_ValueChanged(sender As Object, e As EventArgs) Handles DateFrom.ValueChanged
        ' The wait cursor is set on the main window, not this form, and stays until both the
        ' reload and the redraw finish.
        Module1.MainUI.Cursor = Cursors.WaitCursor
        RefreshDataSet()
        Call RefreshChart()
        Module1.MainUI.Cursor = Cursors.Default
    End Sub

    Private Sub LineSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LineSize.SelectedIndexChanged
        SetLineSize(VentLogGraph, LineSize.Text)
    End Sub

    Private Sub ColumnWidth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ColumnWidth.SelectedIndexChanged
        SetColumnWidth(VentLogGraph, ColumnWidth.Text)
    End Sub

    Private Sub AutomaticToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles AutomaticToolStripMenuItem2.Click
        ' Only the first series is reset: its column width becomes 0.4 of the spacing between
        ' points.
        VentLogGraph.Series(0)("PointWidth") = "0.4"

    End Sub

    Private Sub FontColourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FontColourToolStripMenuItem.Click
        Dim UI As New VentsimUI.UserInterface
        UI.GoCavePaintBoxView.ShowColourPicker(VentLogGraph.ForeColor)
    End Sub

End Class
