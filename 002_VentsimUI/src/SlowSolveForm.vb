' Shows the adjuster combinations from a MultiGoalSeekData in a grid and paints any Status cell
' reading "Best" green with white text.
Imports VentsimObjects
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Public Class SlowSolveForm
    Private Sub GridViewTargetCombinations_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridViewTargetCombinations.CustomDrawCell
        If e.Column.FieldName = "Status" Then
            ' The Nothing check runs first, so AndAlso skips the comparison for empty cells.
            If e.CellValue IsNot Nothing AndAlso e.CellValue = "Best" Then
                e.Appearance.BackColor = Color.Green
                e.Appearance.ForeColor = Color.White
            End If
        End If
    End Sub

    Public Sub PopulateGrid(ByVal multiData As MultiGoalSeekData)
        Dim editors = New RepositoryItemTextEdit()
        colName.ColumnEdit = editors
        GridViewTargetCombinations.Columns("Adjusters").Caption = "Adjuster Combination"
        gridTargetCombinations.DataSource = multiData.AdjusterCombinations
    End Sub

    Friend Sub UpdateGrid()
        ' PopulateColumns rebuilds the columns from the bound source, so the caption and editor
        ' set in PopulateGrid may be lost.
        GridViewTargetCombinations.PopulateColumns()
    End Sub
End Class
