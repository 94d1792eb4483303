' Shows logged samples for one location in a grid, with an optional date-range filter. The
' constructor stores the location, airway index and connection string, sets the range to the last
' month, and loads once. The refresh button and the filter checkbox reload in the same way. A load
' goes through the open transient view form if there is one. Otherwise a shared query fills a data
' set whose first table is bound to the grid, and the column headers are then renamed.
Imports System.Data.OleDb
Public Class frmVentLogDataView
    Private LocationID As Integer
    Private AirwayIndex As Integer
    Private ConnectionString As String

    Private bSource As BindingSource
    ''' <summary>
    ''' Starts as Nothing and is passed to GetSampleConcData2 on each load; after a successful call
    ''' its first table is bound.
    ''' </summary>
    Private ds As DataSet

    Sub New(ByVal LocationIDVal As Integer, ByVal StationNameVal As String, ByVal ConnectionStringVal As String, ByVal AirwayIndexVal As Integer)
        InitializeComponent()
        Me.Text = StationNameVal
        Me.ChartTitle.Text = StationNameVal

        LocationID = LocationIDVal
        AirwayIndex = AirwayIndexVal
        ConnectionString = ConnectionStringVal

        ' The range ends now in UTC and starts one month earlier. For example, 15 March gives 15
        ' February, and because AddMonths clamps the day, 31 March gives the last day of February.
        DateTo.Value = Date.UtcNow
        DateFrom.Value = DateTo.Value.AddMonths(-1)
        bSource = New BindingSource

        AddHandler refreshButton.Click, AddressOf refreshButton_Click
        AddHandler VLDataGrid.CellContentClick, AddressOf AddEditButton
        AddHandler VLDataGrid.CellMouseEnter, AddressOf Row_MouseEnter
        AddHandler VLDataGrid.CellMouseLeave, AddressOf Row_MouseExit
        AddHandler FilterDate.CheckedChanged, AddressOf OnFilterDateChanged
        RefreshTable()

    End Sub

    Private Sub OnFilterDateChanged(a As Object, b As EventArgs)
        RefreshTable()
    End Sub

    Sub RefreshTable()
        Dim TranView As frmTranView
        TranView = SystemParent.tvForm
        ' When that form is open, it receives the location, filter flag, range and airway, and
        ' this form binds nothing itself.
        If TranView IsNot Nothing Then
            TranView.GetSampleConcData(LocationID, ConnectionString, FilterDate.Checked, DateFrom.Value, DateTo.Value, AirwayIndex)
        Else
            If frmTranView.GetSampleConcData2(LocationID, ConnectionString, FilterDate.Checked, DateFrom.Value, DateTo.Value, AirwayIndex, ds) Then

                ' Binding through bSource lets the grid generate its columns from the table's
                ' fields.
                bSource.DataSource = ds.Tables.Item(0)
                VLDataGrid.DataSource = bSource

                RefreshColumnHeaders(bSource.DataSource)
            End If
        End If
    End Sub

    Sub RefreshColumnHeaders(ByRef InputTable As DataTable)
        For intIndex As Integer = 0 To VLDataGrid.Columns.Count - 1
            ' Generated headers carry field names; known ones get display names and any others are
            ' kept.
            Select Case VLDataGrid.Columns(intIndex).HeaderText
                Case "TimeStamp" : VLDataGrid.Columns(intIndex).HeaderText = "Date / Time"
                Case "IdIndex1" : VLDataGrid.Columns(intIndex).HeaderText = "Record ID"
                Case "IdIndex2" : VLDataGrid.Columns(intIndex).HeaderText = "Data Type"
                Case "Value" : VLDataGrid.Columns(intIndex).HeaderText = "Data Value"
                Case "Comments" : VLDataGrid.Columns(intIndex).HeaderText = "Comment"
            End Select
        Next

        ' When the bound table does not leave exactly eight visible columns, the columns are
        ' removed and the table is reloaded, which re-enters this method through RefreshTable.
        ' The grid lets go of its source first, so the reload builds the columns afresh. The
        ' visible columns are counted one by one: Mono's GetColumnCount always gives 0.
        If VLDataGrid.Columns.Cast(Of DataGridViewColumn)().Count(Function(c) c.Visible) <> 8 Then
            For intIndex As Integer = VLDataGrid.Columns.Count - 1 To 0 Step -1
                VLDataGrid.Columns.RemoveAt(intIndex)
            Next
            VLDataGrid.DataSource = Nothing
            RefreshTable()
        End If

    End Sub

    Private Sub refreshButton_Click(a As Object, b As EventArgs)
        RefreshTable()
    End Sub

    Function GetHistorySQLString() As String
        Dim sqlstring As String = ""

        ' When filtering is off, the result is an empty string, so no date condition applies.
        If FilterDate.Checked = True Then
            Dim StartDate As String
            Dim DateToday, MinDate As Date

            DateToday = Date.UtcNow
            MinDate = "01/01/1900"

            ' Start dates before 1900 are raised to that date; for example, a DateFrom in 1850
            ' becomes 1 January 1900.
            If (DateFrom.Value < MinDate) Then
                StartDate = MinDate.ToString
            Else
                StartDate = DateFrom.Value.ToString
            End If

            ' Both bounds are exclusive, so a row stamped exactly at either end is left out.
            sqlstring = "Timestamp >#" & StartDate & "# and Timestamp < #" & DateTo.Value.ToString & "#"

        End If

        Return sqlstring

    End Function


    'Adds edit button
    Private Sub AddEditButton(sender As Object, e As DataGridViewCellEventArgs)
        ' The cell in column 0 of the clicked row is cast to a button cell, so the grid must keep
        ' a button column first.
        Dim btnCell As DataGridViewButtonCell = Me.VLDataGrid.Rows(e.RowIndex).Cells(0)
        btnCell.Style.BackColor = Color.FromArgb(223, 255, 221)
        btnCell.Style.SelectionBackColor = Color.FromArgb(201, 235, 198)
    End Sub

    Private Sub FilterDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RefreshTable()
    End Sub

    Sub VLDataGrid_DataError(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#Region "MouseEvents"

    'Row on mouseover Event
    Private Sub Row_MouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Row_MouseExit(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

    ''' <summary>
    ''' Handles ties this to refreshButton, alongside the constructor's AddHandler for
    ''' refreshButton_Click.
    ''' </summary>
    Private Sub refreshButton_Click_1(sender As Object, e As EventArgs) Handles refreshButton.Click
        RefreshTable()
    End Sub
End Class
