''' <summary>
''' The dialogs the menus name, each opened from the menu item whose name says so.
''' </summary>
Partial Public Class frmMainForm

    ''' <summary>
    ''' The spreadsheet stays open beside the model; it is built from the active view once the flag
    ''' says a window is there, and the flag is cleared when it closes.
    ''' </summary>
    Private Sub SpreadsheetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpreadsheetToolStripMenuItem.Click
        TheApp.SpredsheetWindowIsCreated = True
        Dim sheet As New Spreadsheet()
        AddHandler sheet.FormClosed, Sub() TheApp.SpredsheetWindowIsCreated = False
        sheet.BuildDefaultSpreadSheet()
        sheet.Show(Me)
    End Sub

    Private Sub LevelsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LevelsToolStripMenuItem.Click
        Using dialog As New frmLevels()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub UnitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitsToolStripMenuItem.Click
        Using dialog As New frmUnit()
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub menuImport_Click(sender As Object, e As EventArgs) Handles menuImport.Click
        Using dialog As New frmImport(New DxfFilesImporter())
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub menuPrint_Click(sender As Object, e As EventArgs) Handles menuPrint.Click
        Using dialog As New CustomPrintPreviewDialog(Me)
            dialog.ShowDialog(Me)
        End Using
    End Sub

End Class
