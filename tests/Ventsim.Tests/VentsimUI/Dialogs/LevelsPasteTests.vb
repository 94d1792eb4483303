Imports Xunit
Imports VentsimUI
Imports VentsimObjects

Namespace Dialogs
    ''' <summary>The level editor's Paste with nothing to paste or nowhere chosen.</summary>
    Public Class LevelsPasteTests

        ' With the clipboard empty, Paste does nothing; with a typed level copied and no row
        ' selected, Paste adds it after the last.
        <Fact>
        Public Sub PasteWithEmptyClipboardOrNoSelection()
            MapWin = New ModelWindow
            MapWin.ModelFile.Levels = {New Level With {.name = "A"}, New Level With {.name = "B"}}
            Using f As New frmLevels()
                f.Show()
                Clipboard.Clear()
                f.PasteToolStripMenuItem.PerformClick()
                f.Datagrid.Rows.Add(3, "C", 0, 0)
                f.Datagrid.ClearSelection()
                f.Datagrid.Rows(2).Selected = True
                f.CopyToolStripMenuItem.PerformClick()
                f.Datagrid.ClearSelection()
                f.PasteToolStripMenuItem.PerformClick()
                Assert.Equal({"A", "B", "C", "C"}, LevelsTests.Names(f))
            End Using
        End Sub

        ' A reduced level left in edit as text that is no number, then Paste and a move to another
        ' cell: the grid takes the move and keeps the keyboard, and the level keeps its old value
        ' beside the pasted one.
        <Fact>
        Public Sub PasteOverAnEditThatIsNoNumber()
            MapWin = New ModelWindow
            MapWin.ModelFile.Levels = {New Level With {.name = "A", .minRL = 0}, New Level With {.name = "B", .minRL = 100}}
            Using f As New frmLevels()
                f.Show()
                f.Datagrid.ClearSelection()
                f.Datagrid.Rows(0).Selected = True
                f.CopyToolStripMenuItem.PerformClick()
                f.Datagrid.CurrentCell = f.Datagrid.Rows(1).Cells("RangeMinimum")
                f.Datagrid.BeginEdit(True)
                f.Datagrid.EditingControl.Text = "abc"
                f.PasteToolStripMenuItem.PerformClick()
                f.Datagrid.CurrentCell = f.Datagrid.Rows(2).Cells("levelName")
                Application.DoEvents()
                Assert.True(f.Datagrid.Focused)
                Assert.Equal({"A", "A", "B"}, LevelsTests.Names(f))
                Assert.Equal(100.0F, CSng(f.Datagrid.Rows(2).Cells("RangeMinimum").Value))
            End Using
        End Sub
    End Class
End Namespace
