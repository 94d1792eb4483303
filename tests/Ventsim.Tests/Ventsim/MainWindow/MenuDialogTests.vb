Imports Xunit

Namespace Ventsim.MainWindow

    ''' <summary>The main window's menus open the windows they have a place for.</summary>
    <Collection("MainWindow")>
    Public Class MenuDialogTests

        ' Advanced select opens beside the main window with its lists built and the first selection
        ' type chosen; closed, it only hides, and the menu shows the same window again.
        <Fact>
        Public Sub AdvancedSelectOpensWithItsListsAndComesBack()
            Using main As New frmMainForm()
                main.Show()
                main.AdvancedSelectToolStripMenuItem.PerformClick()
                Dim dialog = Application.OpenForms.OfType(Of dlgAdvancedSelect)().Single()
                Assert.True(dialog.Visible)
                Assert.Equal("Legend Text", dialog.SelectionTypeComboBox1.Text)
                Assert.Equal(10, dialog.ConnectonTypeComboBox2.Items.Count)
                dialog.Close()
                Assert.False(dialog.Visible)
                main.AdvancedSelectToolStripMenuItem.PerformClick()
                Assert.Same(dialog, Application.OpenForms.OfType(Of dlgAdvancedSelect)().Single())
                Assert.True(dialog.Visible)
                dialog.Dispose()
            End Using
        End Sub

        ' File > Print previews the window drawn as one page; the modal preview is read and
        ' closed from the message loop it runs.
        <Fact>
        Public Sub PrintPreviewsTheWindowAsOnePage()
            Using main As New frmMainForm()
                main.Show()
                Dim pageBox As String = Nothing
                main.BeginInvoke(Sub()
                                     Dim preview = Application.OpenForms.OfType(Of VentsimUI.CustomPrintPreviewDialog)().Single()
                                     pageBox = preview.Controls.OfType(Of ToolStrip)().Single().Items.OfType(Of ToolStripLabel)().Single().Text
                                     preview.Close()
                                 End Sub)
                main.menuPrint.PerformClick()
                Assert.Equal("of 1", pageBox)
            End Using
        End Sub

    End Class

End Namespace
