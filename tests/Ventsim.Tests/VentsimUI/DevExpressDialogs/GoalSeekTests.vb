Imports System.Drawing
Imports Xunit
Imports VentsimUI
Imports VentsimObjects

Namespace UI.DevExpressDialogs
    ''' <summary>The goal-seek matrix and the slow-solve combinations.</summary>
    Public Class GoalSeekTests

        <Fact>
        Public Sub MatrixHasAdjusterGradeAndThreeColumnsATargetWithOneRowEach()
            Dim matrix As New List(Of List(Of Double)) From {
                New List(Of Double) From {0.5, 9, 1.1, 1.2, 1.3},
                New List(Of Double) From {0.8, 9, 2.1, 2.2, 2.3}}
            ' The matrix has two rows of five values, passed with three single-entry integer lists
            ' and one target name. The assertions below expect the caption "Adjuster2" and the
            ' "Airway 4 flow" header on Column3 to come out of these inputs.
            Using form As New ShowGoalSeekMatrix(matrix, New List(Of Integer) From {0}, New List(Of Integer) From {1}, New List(Of Integer) From {4}, New List(Of String) From {"Airway 4 flow"})
                Dim view = form.GridViewMatrix
                ' Five values per row, minus the grade and the one skipped entry, leave three
                ' target columns (Column2 to Column4) after Adjusters and Grade.
                Assert.Equal({"Adjusters", "Grade", "Column2", "Column3", "Column4"}, view.Columns.Select(Function(c) c.FieldName))
                Assert.Equal("Airway 4 flow", view.Columns("Column3").Caption)
                Assert.Equal("Adjuster2", view.Columns("Adjusters").Caption)
                Assert.Equal(2, view.RowCount)
                ' The Adjusters cell numbers rows from 1, so the second row, at index 1, reads 2.
                Assert.Equal(2, CInt(view.GetRowCellValue(1, "Adjusters")))
                ' a row's values fill the columns from Grade on: grade first, then the target
                ' values, its second entry left out
                Assert.Equal(0.8, CDbl(view.GetRowCellValue(1, "Grade")))
                Assert.Equal({2.1, 2.2, 2.3}, {"Column2", "Column3", "Column4"}.Select(Function(f) CDbl(view.GetRowCellValue(1, f))))
            End Using
        End Sub

        <Fact>
        Public Sub SlowSolveGridListsCombinationsWithTheirStatus()
            Dim data As New MultiGoalSeekData
            ' Two combinations go in and two rows come out in the order added, so row 1 is the
            ' "Best" one.
            data.AdjusterCombinations.Add(New AdjusterCombination With {.Adjusters = "Fan 1 + Fan 2", .Status = "Tried"})
            data.AdjusterCombinations.Add(New AdjusterCombination With {.Adjusters = "Fan 2", .Status = "Best"})
            Using form As New SlowSolveForm
                form.PopulateGrid(data)
                Dim view = form.GridViewTargetCombinations
                Assert.Equal(2, view.RowCount)
                Assert.Equal("Best", view.GetRowCellValue(1, "Status"))
                Assert.Equal("Adjuster Combination", view.Columns("Adjusters").Caption)
            End Using
        End Sub

        <Fact>
        Public Sub SlowSolveGridShowsTheStatusColumnAfterTheCombination()
            Dim data As New MultiGoalSeekData
            data.AdjusterCombinations.Add(New AdjusterCombination With {.Adjusters = "Fan 2", .Status = "Best"})
            Using form As New SlowSolveForm
                form.PopulateGrid(data)
                Dim status = form.GridViewTargetCombinations.Columns("Status")
                Assert.True(status.Visible)
                ' With a single combination, VisibleIndex 1 places Status directly after the
                ' Adjusters column at 0.
                Assert.Equal(1, status.VisibleIndex)
            End Using
        End Sub

    End Class
End Namespace
