Imports System.Drawing.Printing
Imports Xunit

Namespace Ventsim.MainWindow

    ''' <summary>File > Print's preview page and its Print button.</summary>
    <Collection("MainWindow")>
    Public Class PrintTests

        Private Shared Function CompletedJobs() As String()
            Using lpstat = Process.Start(New ProcessStartInfo("lpstat", "-W completed -o PreviewPrinter") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Return lpstat.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            End Using
        End Function

        ' The preview's Print, with PreviewPrinter and 2 copies chosen in the print dialog, prints the
        ' previewed page there: the document takes the choice and CUPS completes a job with the file
        ' (a format the queue refuses leaves a job of 0 bytes).
        <Fact>
        Public Sub PrintPrintsThePageOnThePrinterAndCopiesChosen()
            Dim before = CompletedJobs()
            Dim printed As PrinterSettings = Nothing
            Using main As New frmMainForm()
                main.Show()
                main.BeginInvoke(Sub()
                                     Dim preview = Application.OpenForms.OfType(Of VentsimUI.CustomPrintPreviewDialog)().Single()
                                     preview.BeginInvoke(Sub()
                                                             Dim dialog = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "Print")
                                                             Dim fields = dialog.Controls.OfType(Of GroupBox)().SelectMany(Function(g) g.Controls.Cast(Of Control)())
                                                             fields.OfType(Of ComboBox)().Single().SelectedItem = "PreviewPrinter"
                                                             fields.OfType(Of NumericUpDown)().Single().Value = 2
                                                             dialog.AcceptButton.PerformClick()
                                                         End Sub)
                                     preview.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Print").PerformClick()
                                     printed = preview.Document.PrinterSettings
                                     preview.Close()
                                 End Sub)
                main.menuPrint.PerformClick()
            End Using
            Assert.Equal("PreviewPrinter", printed.PrinterName)
            Assert.Equal(2, printed.Copies)
            Dim job As String = Nothing
            For i = 1 To 50
                job = CompletedJobs().Except(before).FirstOrDefault()
                If job IsNot Nothing Then Exit For
                Threading.Thread.Sleep(200)
            Next
            Assert.DoesNotMatch("\s0\s", Assert.IsType(Of String)(job))
        End Sub

        ' The page, the window scaled to the width between the margins (a pixel a hundredth of an
        ' inch), shows the main window's tool strip row drawn, below the menu row.
        <Fact>
        Public Sub PageShowsTheToolStripRow()
            Using main As New frmMainForm(), preview As New VentsimUI.CustomPrintPreviewDialog(main)
                main.Show()
                Dim pages As New PreviewPrintController()
                preview.Document.PrintController = pages
                preview.Document.Print()
                Dim page = DirectCast(pages.GetPreviewPageInfo()(0).Image, Bitmap)
                Dim margins = preview.Document.DefaultPageSettings.Margins
                Dim scale = (page.Width - margins.Left - margins.Right) / main.ClientSize.Width
                Dim strip = main.SimStrip.Bounds
                Dim dark = From x In Enumerable.Range(CInt(margins.Left + strip.Width * scale / 4), CInt(strip.Width * scale / 2))
                           From y In Enumerable.Range(CInt(margins.Top + strip.Y * scale), CInt(strip.Height * scale))
                           Where page.GetPixel(x, y).GetBrightness() < 0.4
                Assert.NotEmpty(dark)
            End Using
        End Sub

    End Class

End Namespace
