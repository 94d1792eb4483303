Imports System.Drawing.Printing
Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The print preview's paging, zoom and the toolbar choices each print pass takes.</summary>
    Public Class PrintPreviewTests

        Private Shared Function ThreePages() As PrintDocument
            Dim doc As New PrintDocument()
            Dim page As Integer
            AddHandler doc.BeginPrint, Sub() page = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          page += 1
                                          e.Graphics.DrawString("Page " & page, SystemFonts.DefaultFont, Brushes.Black, 10, 10)
                                          e.HasMorePages = page < 3
                                      End Sub
            Return doc
        End Function

        ' The toolbar's buttons, found by their text, as the user sees them.
        Private Shared Function Button(d As Form, text As String) As ToolStripItem
            Dim strip = d.Controls.OfType(Of ToolStrip)().Single()
            Dim all = strip.Items.Cast(Of ToolStripItem)().Concat(strip.Items.OfType(Of ToolStripDropDownItem)().SelectMany(Function(b) b.DropDownItems.Cast(Of ToolStripItem)()))
            Return all.First(Function(i) i.Text = text)
        End Function

        ' Three pages: next, last and first move the start page within them, and the page box
        ' follows, one-based.
        <Fact>
        Public Sub PreviewPagesThroughTheDocument()
            Using d As New CustomPrintPreviewDialog()
                d.Document = ThreePages()
                d.Show()
                Assert.Equal(3, d._preview.PageCount)
                Button(d, "Next").PerformClick()
                Assert.Equal(1, d._preview.StartPage)
                Assert.Equal("2", d.Controls.OfType(Of ToolStrip)().Single().Items.OfType(Of ToolStripTextBox)().Single().Text)
                Button(d, "Last").PerformClick()
                Assert.Equal(2, d._preview.StartPage)
                Button(d, "Next").PerformClick()
                Assert.Equal(2, d._preview.StartPage)
                Button(d, "First").PerformClick()
                Assert.Equal(0, d._preview.StartPage)
                Button(d, "200%").PerformClick()
                Assert.Equal(2.0, d._preview.Zoom)
            End Using
        End Sub

        ' Each pass copies the grid and node choices into WireView, and wire mode ends with it.
        <Fact>
        Public Sub PrintPassTakesTheToolbarChoices()
            Using d As New CustomPrintPreviewDialog()
                d.Document = ThreePages()
                d.Show()
                d.btnGrid.Checked = True
                d.btnNodes.Checked = True
                Button(d, "Wire Mode").PerformClick()
                Assert.True(WireView.printGridLines)
                Assert.True(WireView.printNodeNames)
                Assert.False(WireView.PrintView)
            End Using
        End Sub

        ' Wire mode stays on for the redraw that another toggle starts.
        <Fact>
        Public Sub WireModeHoldsThroughTheNextToggle()
            Dim doc = ThreePages()
            Dim wire As Boolean
            AddHandler doc.PrintPage, Sub() wire = WireView.PrintView
            Using d As New CustomPrintPreviewDialog()
                d.Document = doc
                d.Show()
                Button(d, "Wire Mode").PerformClick()
                Button(d, "Grid").PerformClick()
                Assert.True(wire)
            End Using
        End Sub

        ' The toolbar's Close button closes the window, preview and all.
        <Fact>
        Public Sub CloseButtonClosesThePreview()
            Using d As New CustomPrintPreviewDialog()
                d.Document = ThreePages()
                d.Show()
                Button(d, "Close").PerformClick()
                Assert.False(d.Visible)
                Assert.True(d.IsDisposed)
            End Using
        End Sub
    End Class
End Namespace
