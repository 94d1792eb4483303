' A Windows form built on VentsimNotesForm for comparing note records against a Ventsim model over
' a date range. It defines a private row type for the grid and a shared NLog logger. It builds a
' data filter from the current model's path and the two date pickers.
Imports VentsimNoteForms.DataAccess
Imports VentsimNoteForms.Model
Imports NLog
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Public Class NoteComparison
    Inherits VentsimNoteForms.EditForms.VentsimNotesForm

    ''' <summary>
    ''' Shared, so one logger serves every instance of the form; GetCurrentClassLogger names it
    ''' after this class, so its log entries can be filtered by class name.
    ''' </summary>
    Private Shared ReadOnly logger As Logger = LogManager.GetCurrentClassLogger()

    ''' <summary>
    ''' Flat row type whose auto-properties carry one comparison record. The numeric reading is held
    ''' in RecordValue and DiffPercent as Single, while VentsimValue and Difference are text, so
    ''' comparing them needs a conversion first.
    ''' </summary>
    Private Class GridRecord
        Property RecordId As Integer
        Property RecordTypeId As Integer

        Property DiffPercent As Single
        Property DateTimeVal As Date
        Property LocationName As String
        Property AirwayNumber As Integer

        Property Find As String
        Property SensorLongName As String
        Property RecordUnits As String
        Property VentsimValue As String
        Property RecordValue As Single
        Property Comments As String
        Property Difference As String

    End Class

    Private Sub NoteComparison_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub AfterLoad()
    End Sub


    Private Sub NoteComparison_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub AfterFormClosing()
    End Sub


    Private Sub NoteComparison_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    Private Sub AfterShown()
    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs)
    End Sub


    Private Sub gridView_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs)
    End Sub


    ''' <summary>
    ''' Builds a new filter on each call from the model path and both date pickers. _model must be
    ''' set before this runs, because its Path is read directly. The picker values are read at call
    ''' time, so calling again after the user changes a date gives the new range.
    ''' </summary>
    Private Function GetFilterParams() As VentsimNoteForms.DataAccess.ModelMappingDataFilterParams
        Dim filter As New ModelMappingDataFilterParams
        filter.VentsimModelFilePath = _model.Path
        filter.StartDate = dtpDateFrom.Value
        filter.EndDate = dtpDateTo.Value
        Return filter
    End Function

    Public Sub RefreshTable(sender As Object, e As EventArgs)
    End Sub

    Private Sub gridView_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)
    End Sub

    Private Sub FilterForStageCount(ind As Integer)
    End Sub

    Private Function CheckDifference(currVal As Single, defVal As String) As Single
        Return 0
    End Function

    Private Function CheckDifferenceSTG(ByVal currVal As Single, otherVal As Integer, ByRef defVal As String) As Single
        Return 0
    End Function

    Private Function CheckDifferenceAcc(ind As Integer, recordTypeId As Integer) As Single
        Return 0
    End Function

    Private Function FilterOutOldDate(recordTypeId As Integer) As Boolean
        Return True
    End Function

    Private Function GetOtherStageCount(ind As Integer) As Integer
        Return 0
    End Function

    Private Sub btnLastWeek_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs)
    End Sub

    Private Async Sub btnCopyAll_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ConfigureColumn(column As GridColumn)
    End Sub

    Private Sub gridView_ColumnFilterChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub gridView_ShowingEditor(sender As Object, e As EventArgs)
    End Sub
End Class
