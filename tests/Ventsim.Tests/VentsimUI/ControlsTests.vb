Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports VentsimUI

Namespace UI
    ''' <summary>The program's own controls.</summary>
    Public Class ControlsTests

        ''' <summary>
        ''' This subclass makes the protected OnDrawItem callable, so one item can be drawn onto a
        ''' bitmap.
        ''' </summary>
        Private Class DrawableCombo
            Inherits ComboBoxSeperator
            Public Sub Draw(g As Graphics, index As Integer, bounds As Rectangle)
                OnDrawItem(New DrawItemEventArgs(g, Me.Font, bounds, index, DrawItemState.None, Color.Black, Color.White))
            End Sub
        End Class

        <Fact>
        Public Sub SeparatorComboDrawsItemTextAndSeparatorLine()
            Using combo As New DrawableCombo With {.SeparatorColor = Color.Red}, bmp As New Bitmap(120, 20), g = Graphics.FromImage(bmp)
                combo.AddRange(New Object() {"First", "Second"})
                ' "Third" sits at index 2 with a separator, and it is the item drawn below.
                combo.Add("Third", addSeperator:=True)
                combo.Add("Fourth")
                g.Clear(Color.White)
                combo.Draw(g, 2, New Rectangle(0, 0, 120, 20))
                ' This scans x 0–59 and y 2–15 for any pixel with red below 128, that is, the item
                ' text drawn in the black foreground.
                Dim dark = Enumerable.Range(0, 60).Any(Function(x) Enumerable.Range(2, 14).Any(Function(y) bmp.GetPixel(x, y).R < 128))
                Assert.True(dark)
                ' The bottom row of the 20-pixel bounds (y = 19) must be exactly SeparatorColor,
                ' so the separator line lies along the item's lower edge.
                Assert.Equal(Color.Red.ToArgb, bmp.GetPixel(60, 19).ToArgb)
            End Using
        End Sub

        <Fact>
        Public Sub MultiComboBuildsReordersAndRemoves()
            ' ListItems holds the three choices, and Build shows the chosen b and c.
            Using multi As New MultiCombo With {.ListItems = New List(Of Object) From {"a", "b", "c"}}
                multi.Build(New List(Of Object) From {"b", "c"})
                ' Two chosen items give three controls, one more than the number of items.
                Assert.Equal(3, multi.Controls.Count)
                Assert.Equal("b", multi.Controls(0).Text)
                ' MoveUp(1) swaps items 1 and 0, so [b, c] becomes [c, b].
                multi.MoveUp(1)
                Assert.Equal(New Object() {"c", "b"}, multi.Items.ToArray())
                ' Removing index 0 drops c, and the control count falls from 3 to 2.
                multi.Remove(0)
                Assert.Equal(New Object() {"b"}, multi.Items.ToArray())
                Assert.Equal(2, multi.Controls.Count)
            End Using
        End Sub

        ''' <summary>
        ''' This paints the label onto a white bitmap and counts pixels whose red exceeds green by
        ''' more than 40.
        ''' </summary>
        Private Class PaintableRotatedLabel
            Inherits NinetyDegreeRotatedLabel
            Public Function RedPixels() As Integer
                Using bmp As New Bitmap(Width, Height), g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    OnPaint(New PaintEventArgs(g, ClientRectangle))
                    Dim count = 0
                    For x = 0 To Width - 1
                        For y = 0 To Height - 1
                            Dim p = bmp.GetPixel(x, y)
                            If p.R > p.G + 40 Then count += 1
                        Next
                    Next
                    Return count
                End Using
            End Function
        End Class

        <Fact>
        Public Sub RotatedLabelKeepsAngleInOneTurnAndDrawsItsText()
            ' An angle of 450 is kept within one turn and reads back as 90 (450 − 360).
            Using label As New PaintableRotatedLabel With {.Size = New Size(120, 120), .RotationAngle = 450}
                Assert.Equal(90, label.RotationAngle)
                ' With empty text nothing reddish is painted, and with "Up" some pixels are.
                Assert.Equal(0, label.RedPixels())
                label.Text = "Up"
                Assert.True(label.RedPixels() > 0)
            End Using
        End Sub

        <Fact>
        Public Sub ComboListItemsSortByValue()
            ' The list sorts by the first argument (1.2, 2, 3), giving a, b, c, whatever the order
            ' of the last argument.
            Dim items As New List(Of ComboListItem) From {New ComboListItem(3, "c", 0), New ComboListItem(1.2, "a", 1), New ComboListItem(2, "b", 2)}
            items.Sort()
            Assert.Equal({"a", "b", "c"}, items.Select(Function(i) i.Name).ToArray())
            ' 0.8 against 1.2 gives −1, so a smaller value sorts first.
            Assert.Equal(-1, items(0).Compare(New ComboListItem(0.8, "x", 3), items(0)))
        End Sub

        <Fact>
        Public Sub HyperLinkLabelUnderlinesWhenShownAsLink()
            ' ShowAsLink switches the font's underline on and off.
            Using label As New HyperLinkStyleLabel
                label.ShowAsLink = True
                Assert.True(label.Font.Underline)
                label.ShowAsLink = False
                Assert.False(label.Font.Underline)
            End Using
        End Sub

        ''' <summary>
        ''' This paints the button onto a white bitmap and returns the ARGB value of its centre
        ''' pixel.
        ''' </summary>
        Private Class PaintableSplitButton
            Inherits ToolStripSplitButtonCheckable
            Public Function CentrePixel() As Integer
                Using bmp As New Bitmap(Width, Height), g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    OnPaint(New PaintEventArgs(g, New Rectangle(0, 0, Width, Height)))
                    Return bmp.GetPixel(Width \ 2, Height \ 2).ToArgb
                End Using
            End Function
        End Class

        <Fact>
        Public Sub CheckedSplitButtonPaintsHighlight()
            ' AutoSize is off so that the 40 × 24 size holds. PerformLayout places the button in
            ' the strip before it is painted.
            Using strip As New ToolStripEx, button As New PaintableSplitButton With {.AutoSize = False, .Size = New Size(40, 24)}
                strip.Items.Add(button)
                strip.PerformLayout()
                Dim plain = button.CentrePixel()
                button.Checked = True
                ' Only Checked changes between the two paints, so a different centre pixel shows
                ' the highlight.
                Assert.NotEqual(plain, button.CentrePixel())
            End Using
        End Sub

        <Fact>
        Public Sub TextAndImageColumnCloneKeepsImage()
            Using img As New Bitmap(4, 4), col As New TextAndImageColumn
                col.Image = img
                ' The clone must hold the same Image instance, not a copy, and keep a
                ' TextAndImageCell template.
                Dim copy = CType(col.Clone(), TextAndImageColumn)
                Assert.Same(img, copy.Image)
                Assert.IsType(Of TextAndImageCell)(copy.CellTemplate)
            End Using
        End Sub

    End Class
End Namespace
