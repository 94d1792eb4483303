Imports System.Drawing
Imports System.Windows.Forms.DataVisualization.Charting
Imports MySql.Data.MySqlClient

''' <summary>The kinds of file the file dialogs offer.</summary>
Public Enum FileFilterTypeEnum
    Images
End Enum

''' <summary>The program's file dialogs.</summary>
Public Class DialogueForms

    ''' <summary>
    ''' Asks where to save a file of the kind given, starting from fileName; Nothing when the user
    ''' cancels.
    ''' </summary>
    Public Function SaveFileDialog(filterType As FileFilterTypeEnum, fileName As String) As String
        Using dialog As New SaveFileDialog()
            dialog.FileName = IO.Path.GetFileName(fileName)
            dialog.InitialDirectory = IO.Path.GetDirectoryName(fileName)
            Select Case filterType
                Case FileFilterTypeEnum.Images
                    dialog.Filter = "Images (*.bmp;*.png;*.jpg)|*.bmp;*.png;*.jpg|All files (*.*)|*.*"
            End Select
            If dialog.ShowDialog() = DialogResult.OK Then Return dialog.FileName
            Return Nothing
        End Using
    End Function

End Class

''' <summary>The colour picker of the paint box view.</summary>
Public Class PaintBoxView

    ''' <summary>Lets the user pick a colour, starting from colour; colour keeps its value on cancel.</summary>
    Public Sub ShowColourPicker(ByRef colour As Color)
        Using dialog As New ColorDialog With {.Color = colour}
            If dialog.ShowDialog() = DialogResult.OK Then colour = dialog.Color
        End Using
    End Sub

End Class

''' <summary>The parts of the user interface the VentLog forms call on.</summary>
Partial Public Class UserInterface
    Public ReadOnly Property GoCavePaintBoxView As New PaintBoxView
End Class

Public Module Module1

    ''' <summary>The program's main window: the first form opened.</summary>
    Public ReadOnly Property MainUI As Form
        Get
            Return If(Application.OpenForms.Count > 0, Application.OpenForms(0), Form.ActiveForm)
        End Get
    End Property

End Module

''' <summary>
''' VentLog readings, kept in the VentLog database's VentLogData table (one row a reading: the
''' station's location, the time, the kind of record and its value), and the chart that shows them.
''' </summary>
Public Module VentLogSupport

    ''' <summary>The folder the program's own files are written to, ending in a separator.</summary>
    Public Property VentDir As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>The readings of a location from dateFrom to dateTo, oldest first.</summary>
    Public Function GetDataSet(locationID As Integer, dateFrom As Date, dateTo As Date, connectionString As String) As DataSet
        Dim result As New DataSet()
        Using connection As New MySqlConnection(connectionString)
            Using adapter As New MySqlDataAdapter("SELECT RecordTime, RecordType, Value FROM VentLogData WHERE LocationID = @LocationID AND RecordTime BETWEEN @DateFrom AND @DateTo ORDER BY RecordTime", connection)
                adapter.SelectCommand.Parameters.AddWithValue("@LocationID", locationID)
                adapter.SelectCommand.Parameters.AddWithValue("@DateFrom", dateFrom)
                adapter.SelectCommand.Parameters.AddWithValue("@DateTo", dateTo)
                adapter.Fill(result)
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Draws the readings as one series a record type, or only the record type given; the
    ''' readings are read again when data is Nothing.
    ''' </summary>
    Public Sub PopulateVentLogChart(chart As Chart, locationID As Integer, dateFrom As Date, dateTo As Date, connectionString As String,
                                    title As String, recordType As String, chartType As SeriesChartType, data As DataSet)
        If data Is Nothing Then data = GetDataSet(locationID, dateFrom, dateTo, connectionString)
        If chart.ChartAreas.Count = 0 Then chart.ChartAreas.Add(New ChartArea())
        chart.Series.Clear()
        chart.Titles.Clear()
        chart.Titles.Add(title)
        For Each row As DataRow In data.Tables(0).Rows
            Dim kind As String = CStr(row("RecordType"))
            If recordType <> "" AndAlso kind <> recordType Then Continue For
            If chart.Series.IndexOf(kind) < 0 Then chart.Series.Add(New Series(kind) With {.ChartType = chartType, .XValueType = ChartValueType.DateTime})
            chart.Series(kind).Points.AddXY(CDate(row("RecordTime")), CDbl(row("Value")))
        Next
    End Sub

    Public Sub SetPointSize(chart As Chart, size As String)
        For Each s In chart.Series
            s.MarkerSize = CInt(size)
        Next
    End Sub

    Public Sub ShowPoints(chart As Chart, show As Boolean)
        For Each s In chart.Series
            s.MarkerStyle = If(show, MarkerStyle.Circle, MarkerStyle.None)
        Next
    End Sub

    Public Sub SetLineSize(chart As Chart, size As String)
        For Each s In chart.Series
            s.BorderWidth = CInt(size)
        Next
    End Sub

    ''' <summary>Column width as a fraction of the gap between points, e.g. "0.4".</summary>
    Public Sub SetColumnWidth(chart As Chart, width As String)
        For Each s In chart.Series
            s("PointWidth") = width
        Next
    End Sub

End Module

Partial Class frmVentLogGraph

    Private ConnectionString As String

    ''' <summary>Draws the series as COLUMN, LINE or AREA, and keeps that for the next refresh.</summary>
    Private Sub SetChartTypeLocal(chartType As String)
        Select Case chartType
            Case "COLUMN" : _ChartType = SeriesChartType.Column
            Case "LINE" : _ChartType = SeriesChartType.Line
            Case "AREA" : _ChartType = SeriesChartType.Area
        End Select
        For Each s In VentLogGraph.Series
            s.ChartType = _ChartType
        Next
    End Sub

End Class

Partial Class frmNewVentlogStation

    ''' <summary>
    ''' Fills the boxes from the station's row of the Stations table of stations (by StationID).
    ''' </summary>
    Private Sub FillStationInfo(stationID As Integer, stations As DataSet)
        Dim row As DataRow = stations.Tables("Stations").Select("StationID = " & stationID).FirstOrDefault()
        If row Is Nothing Then Return
        NewStationName.Text = CStr(row("StationName"))
        NewDescription.Text = CStr(row("Description"))
        NewLocation.Text = CStr(row("Location"))
        ShowChoice(NewGroup, CStr(row("StationGroup")))
        ShowChoice(NewLevel, CStr(row("Level")))
        StopeVal.Text = CStr(row("Stope"))
        GridVal.Text = CStr(row("Grid"))
        DriveVal.Text = CStr(row("Drive"))
        TempVal.Checked = CBool(row("Temporary"))
        ShowChoice(RecordedByCombo, CStr(row("RecordedBy")))
    End Sub

    ''' <summary>Selects value in a list box, adding it to the list when the list lacks it.</summary>
    Private Shared Sub ShowChoice(box As ComboBox, value As String)
        If Not box.Items.Contains(value) Then box.Items.Add(value)
        box.SelectedItem = value
    End Sub

End Class
