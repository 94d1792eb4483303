Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ShowGoalSeekMatrix

    Private _totalDistance As Double
    Private _totalWithoutFixed As Double
    Private _upDown As List(Of Integer)
    Private _bestMix As Object
    Private _fixedFull As Object
    Private _bestMixRemainLast As Object

    ''' <summary>
    ''' _upDown must be set before the grid first paints, because both draw handlers read it and
    ''' would fail on Nothing.
    ''' </summary>
    Public Sub New(ByVal matrix As List(Of List(Of Double)), ByVal upDown As List(Of Integer), ByVal adjusterIndices As List(Of Integer), ByVal targetIndices As List(Of Integer), targetNames As List(Of String))
        InitializeComponent()
        GridViewMatrix.Columns.Clear()
        gridMatrix.DataSource = Nothing

        _upDown = upDown
        PopulateMatrix(matrix, adjusterIndices, targetIndices, targetNames)
    End Sub

    ''' <summary>
    ''' Builds columns Adjusters, Grade, then three columns per target named Column2 upward.
    ''' With 2 targets these are Column2 to Column7.
    ''' </summary>
    Private Sub PopulateMatrix(matrix As List(Of List(Of Double)), adjusterIndices As List(Of Integer), targetIndices As List(Of Integer), targetNames As List(Of String))
        Dim rowEditor = New RepositoryItemTextEdit()
        GridViewMatrix.Columns.Add(Application.CreateColumn("Adjuster", "Adjusters", 200))
        GridViewMatrix.Columns.Add(Application.CreateColumn("Grade", "Grade", 50))
        GridViewMatrix.Columns("Grade").AppearanceCell.BackColor = Color.Black
        GridViewMatrix.Columns("Adjusters").ColumnEdit = rowEditor
        GridViewMatrix.Columns("Adjusters").OptionsColumn.AllowEdit = True
        GridViewMatrix.Columns("Adjusters").OptionsColumn.ReadOnly = False
        GridViewMatrix.Columns("Adjusters").OptionsColumn.AllowFocus = True
        GridViewMatrix.Columns("Grade").OptionsColumn.ReadOnly = True
        GridViewMatrix.Columns("Grade").OptionsColumn.AllowEdit = False
        GridViewMatrix.Columns("Grade").OptionsColumn.AllowFocus = False

        ' Step 1: Determine max length of adjusterIndices and targetIndices
        Dim maxAdjusters As Integer = matrix.Count
        Dim maxTargets As Integer = targetIndices.Count

        '4 to 2 if removing comparison columns
        For j As Integer = 2 To maxTargets * 3 + 1 ' Now rowValues include adjusters, grade, targets, and comparisons
            ' Three consecutive columns share one header. For example j = 2, 3 and 4 all give
            ' i = 0, and j = 5 gives i = 1. targetNames needs at least targetIndices.Count
            ' entries.
            Dim i = (j - 2) \ 3 ' Get the index of the targetCategory/targetProperty list for column validation
            ' Combine category and property names into a single string for the column header
            Dim header As String = targetNames(i)
            Dim col = Application.CreateColumn(header, $"Column{j}", 200)
            GridViewMatrix.Columns.Add(col)

            ' Make all target columns read-only
            GridViewMatrix.Columns($"Column{j}").OptionsColumn.ReadOnly = True
        Next

        ' Step 2: Loop through each adjuster and target to populate the matrix
        Dim resultsMatrix As List(Of List(Of Double)) = New List(Of List(Of Double))
        ' A row replaces the best only when its grade is strictly greater, so on a tie the
        ' earlier row is kept. With no rows, bestSolution stays Nothing.
        Dim bestGrade As Double = -Double.MaxValue
        Dim bestSolution As List(Of Double) = Nothing

        ' Loop through each row (i) representing adjuster combinations, with index-based manipulation
        For i As Integer = 0 To matrix.Count - 1
            Dim rowValues As List(Of Double) = New List(Of Double)
            Dim row = matrix(i)

            ' Only the grade and the entries from index 2 onward are copied; row(1) is left
            ' out, so the values fill Grade and the target columns exactly.
            rowValues.Add(row(0)) ' grade
            For j As Integer = 2 To row.Count - 1
                rowValues.Add(row(j))
            Next

            ' These copied values, without index 1, are what gets written to the grid.
            resultsMatrix.Add(rowValues)

            ' Check if this is the best grade so far
            If row(0) > bestGrade Then
                bestGrade = row(0)
                bestSolution = row
            End If
        Next

        ' Step 5: Add rows to GridControl
        For i As Integer = 0 To resultsMatrix.Count - 1
            Dim rowData As List(Of Double) = resultsMatrix.Item(i)
            GridViewMatrix.AddNewRow()
            ' The loop runs to Count inclusive because j = 0 is the Adjusters cell. Values
            ' then map as rowData(k) to the column at collection index k + 1, where index 0 is
            ' Adjusters and 1 is Grade. A row longer than 3 × target count + 1 has no column
            ' for its last values.
            For j As Integer = 0 To rowData.Count
                If j = 0 Then
                    ' & binds looser than +, so row 0 gives "Adjuster1". The caption is reset
                    ' on every row, so the last row's number remains.
                    GridViewMatrix.Columns("Adjusters").Caption = "Adjuster" & i + 1
                    GridViewMatrix.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, "Adjusters", If(adjusterIndices.Any, i + 1, 0))
                Else
                    GridViewMatrix.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, GridViewMatrix.Columns(j), rowData.Item(j - 1))
                End If
            Next
            ' Values written to the new-item row become a data row only at this commit.
            GridViewMatrix.UpdateCurrentRow()
            GridViewMatrix.SetFocusedRowCellValue("Adjusters", 0)
        Next

    End Sub

    Private Sub GridViewMatrix_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridViewMatrix.CustomDrawCell
        Dim view As GridView = sender
        Dim columnName As String = e.Column.FieldName
        Dim rowHandle As Integer = e.RowHandle ' Store rowHandle for clarity
        Dim columnIndex As Integer = e.Column.VisibleIndex

        ' This counts the zero entries of _upDown, which sets how many value columns get
        ' colour-scaled.
        Dim normalCount As Integer = 0
        For Each value As Integer In _upDown
            If value = 0 Then normalCount += 1
        Next

        If columnName = "Adjusters" Then
            If rowHandle <> DevExpress.XtraGrid.GridControl.AutoFilterRowHandle AndAlso
                rowHandle <> DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                Dim fixedStart = 2
                Dim normalEnd = fixedStart + _upDown.Count - 1
                ' Rows 2 through 1 + _upDown.Count are marked. With 3 entries those are rows
                ' 2, 3 and 4.
                If rowHandle >= fixedStart AndAlso rowHandle <= normalEnd Then
                    e.Appearance.BackColor = Color.IndianRed
                End If
            End If
        End If

        ' This return comes after the Adjusters colouring so that the first column still gets
        ' its row marking.
        If columnIndex = 0 Then
            Exit Sub
        End If

        ' Apply custom conditional formatting based on column index
        If (columnIndex > 1) AndAlso (columnIndex < (normalCount + 2)) Then
            Dim cellValue = view.GetRowCellValue(rowHandle, e.Column)

            If cellValue IsNot Nothing AndAlso Double.TryParse(cellValue.ToString(), Nothing) Then
                Dim doubleValue = CDbl(cellValue)
                Dim cellColor = GetColorForValue(doubleValue)
                e.Appearance.BackColor = cellColor
            End If
        End If
    End Sub

    Private Sub GridViewMatrix_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GridViewMatrix.CustomDrawRowIndicator
        If e.Info.IsRowIndicator Then
            Dim rowHandle As Integer = e.RowHandle
            ' Rows beyond _upDown.Count keep the default indicator colour.
            If rowHandle >= 0 AndAlso rowHandle < _upDown.Count Then ' Ensure rowHandle is valid for accessing data
                ' Set colors based on 'upDown' values (defined in GoalSeekForm.vb)
                If _upDown(rowHandle) <> 0 Then
                    e.Appearance.ForeColor = Color.Black
                ElseIf _upDown(rowHandle) = 0 Then
                    e.Appearance.ForeColor = Color.IndianRed
                End If
            End If
        End If
    End Sub
End Class
