Imports Xunit
Imports VentsimUI
Imports VentsimObjects

Namespace Dialogs
    ''' <summary>The level editor's copy, paste, insert, delete and save.</summary>
    Public Class LevelsTests

        ''' <summary>
        ''' Rows are read by the levelName cell, and the grid's new-row placeholder is skipped so
        ''' that only real levels are compared; LevelsPasteTests uses this too.
        ''' </summary>
        Friend Shared Function Names(f As frmLevels) As String()
            Return f.Datagrid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("levelName").Value)).ToArray()
        End Function

        ''' <summary>
        ''' The old selection is cleared first so that only this row is selected, and the current
        ''' cell moves to column 1 of the same row. Menu commands that act on the selection and
        ''' those that act on the current cell then both point at one row.
        ''' </summary>
        Private Shared Sub SelectRow(f As frmLevels, index As Integer)
            f.Datagrid.ClearSelection()
            f.Datagrid.Rows(index).Selected = True
            f.Datagrid.CurrentCell = f.Datagrid.Rows(index).Cells(1)
        End Sub

        ' Copy level A, paste it at B; insert a copy of the first row; delete the last; save writes
        ' the model file with the levels in grid order, numbered from 1.
        <Fact>
        Public Sub CopyPasteInsertDeleteAndSave()
            ' GetTempFileName creates an empty file, which Save is expected to fill with the
            ' serialized levels.
            Dim file As String = IO.Path.GetTempFileName()
            MapWin = New ModelWindow With {.OpenMode = OpenModeConstant.eOpenModel}
            MapWin.ModelFile.FileName = file
            MapWin.ModelFile.Levels = {New Level With {.name = "A", .minRL = 0, .maxRL = 100},
                                       New Level With {.name = "B", .minRL = 100, .maxRL = 200}}
            Using f As New frmLevels()
                f.Show()
                Assert.Equal({"A", "B"}, Names(f))
                SelectRow(f, 0)
                f.CopyToolStripMenuItem.PerformClick()
                SelectRow(f, 1)
                ' Pasting with B selected puts the copied A before B, giving A, A, B.
                f.PasteToolStripMenuItem.PerformClick()
                Assert.Equal({"A", "A", "B"}, Names(f))
                SelectRow(f, 2)
                ' Insert with row 2 (B) selected adds a copy of that row, giving A, A, B, B.
                f.InsertLevelToolStripMenuItem.PerformClick()
                Assert.Equal({"A", "A", "B", "B"}, Names(f))
                SelectRow(f, 0)
                f.DeleteLevelToolStripMenuItem.PerformClick()
                Assert.Equal({"A", "B", "B"}, Names(f))
                ' After the delete, the LevelNumber cells are numbered 1 to 3 again in grid order.
                Assert.Equal({1, 2, 3}, f.Datagrid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CInt(r.Cells("LevelNumber").Value)))
                ' The last row is renamed just before Save, so the saved names must be taken from
                ' the grid cells.
                f.Datagrid.Rows(2).Cells("levelName").Value = "C"
                f.SaveToolStripMenuItem.PerformClick()
            End Using
            Using stream As IO.FileStream = IO.File.OpenRead(file)
                ' The file holds a binary-serialized Level array. Its third entry keeps B's maxRL
                ' of 200 under the new name C, so a rename leaves the range alone.
                Dim saved = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(stream), Level())
                Assert.Equal({"A", "B", "C"}, saved.Select(Function(l) l.name))
                Assert.Equal(200.0F, saved(2).maxRL)
            End Using
            IO.File.Delete(file)
        End Sub

        ' From a model with no levels: names typed in the grid's new row become levels, Insert
        ' with no row selected adds one after them, and Save writes all three to the model's file.
        <Fact>
        Public Sub TypedLevelsAndInsertWithNoSelectionAreSaved()
            Dim file As String = IO.Path.GetTempFileName()
            MapWin = New ModelWindow With {.OpenMode = OpenModeConstant.eOpenModel}
            ' Only the current model's path is set here, and the model's file starts with no
            ' levels; the read below shows that Save writes to this path.
            TheApp.CurrentModel.Path = file
            Using f As New frmLevels()
                f.Show()
                For Each name In {"North", "South"}
                    ' EndEdit commits the name typed on the previous pass before the current cell
                    ' moves to the new row again, so each name becomes its own row.
                    f.Datagrid.EndEdit()
                    f.Datagrid.CurrentCell = f.Datagrid.Rows(f.Datagrid.NewRowIndex).Cells("levelName")
                    f.Datagrid.BeginEdit(True)
                    f.Datagrid.EditingControl.Text = name
                Next
                f.Datagrid.ClearSelection()
                ' With no row selected, Insert appends a level after North and South whose name is
                ' saved as an empty string.
                f.InsertLevelToolStripMenuItem.PerformClick()
                f.SaveToolStripMenuItem.PerformClick()
            End Using
            Using stream As IO.FileStream = IO.File.OpenRead(file)
                Dim saved = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(stream), Level())
                Assert.Equal({"North", "South", ""}, saved.Select(Function(l) l.name))
            End Using
            IO.File.Delete(file)
        End Sub

        ' Undo goes back to the levels the model holds.
        <Fact>
        Public Sub UndoGoesBackToTheModelsLevels()
            MapWin = New ModelWindow
            MapWin.ModelFile.Levels = {New Level With {.name = "A"}}
            Using f As New frmLevels()
                f.Show()
                SelectRow(f, 0)
                f.InsertLevelToolStripMenuItem.PerformClick()
                Assert.Equal({"A", "A"}, Names(f))
                ' Undo restores the levels held by the model, which the Insert left unchanged, so
                ' the grid goes back to A alone.
                f.UndoToolStripMenuItem.PerformClick()
                Assert.Equal({"A"}, Names(f))
            End Using
        End Sub
    End Class
End Namespace
