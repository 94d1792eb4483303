' A Windows Forms form whose constructor only builds its designer controls. The location, station
' name, connection string and airway index arguments are not stored in any field. The load,
' refresh and click handlers have empty bodies.
Imports NLog

Public Class frmVentLogDataView
    Dim SelectedRow As Integer
    Dim SelectedColumn As Integer
    Dim LogTableName As String
    Private VentLogDataTable As BindingSource
    Private Dset As DataSet
    'Initialize logging engine
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

    Public Sub New(LocationIDVal As Integer, StationNameVal As String, ConnectionStringVal As String, AirwayIndexVal As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub


    Private Sub frmVentLogDataView_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Public Sub RefreshTable()

    End Sub

    Public Sub RefreshColumnHeaders(ByRef InputTable As DataTable)


    End Sub

    Private Sub VLDataTable_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Returns Nothing, so callers get no SQL text and must handle a null string.
    ''' </summary>
    Public Function GetHistorySQLString() As String
        Return Nothing
    End Function

    Private Sub VLDataTable_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub VLDataGrid_CellContentClick(sender As Object, e As DataGridViewCellMouseEventArgs)

    End Sub

    Private Sub ChartTitle_Click(sender As Object, e As EventArgs)

    End Sub


End Class
