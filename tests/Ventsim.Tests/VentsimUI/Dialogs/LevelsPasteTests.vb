Imports Xunit
Imports VentsimUI
Imports VentsimObjects

Namespace Dialogs
    ''' <summary>J25: the level editor's Paste with nothing to paste or nowhere chosen.</summary>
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
                Assert.Equal({"A", "B", "C", "C"}, f.Datagrid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("levelName").Value)))
            End Using
        End Sub
    End Class
End Namespace
