Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The scale and data display panels.</summary>
    Public Class DisplayPanelTests

        ' The panel sits 100 px below the main window's caption, 20 px right of the data boundary when anchored left, else 20 px left of it,
        ' without a border; closing only hides it.
        <Fact>
        Public Sub ScaleManagerSitsBesideTheBoundary()
            Using main As New Form With {.StartPosition = FormStartPosition.Manual, .Location = New Point(0, 30)},
                  d As New dlgScaleManager With {.dataBoundary = New Rectangle(300, 0, 200, 50), .BoundaryPos = AnchorStyles.Left}
                main.Show()
                d.Show()
                Dim captionY As Integer = MDIMainForm.Location.Y
                d.ValidatePosition()
                Assert.Equal(520, d.Left)
                Assert.Equal(captionY + 100, d.Top)
                Assert.Equal(FormBorderStyle.None, d.FormBorderStyle)
                d.BoundaryPos = AnchorStyles.Right
                d.ValidatePosition()
                Assert.Equal(300 - d.Width - 20, d.Left)
                d.Close()
                Assert.False(d.IsDisposed)
                Assert.False(d.Visible)
            End Using
        End Sub

        ' The graph size slider gives the text size as a factor; a boundary off the top of the
        ' screen is moved down to 0; closing hides the panel at its desired height.
        <Fact>
        Public Sub DataManagerScalesTextAndKeepsOnScreen()
            Using d As New dlgDataManager With {.Boundary = New Rectangle(0, -40, 100, 100)}
                d.Show()
                d.TrackBarGraphSize.Value = 150
                Assert.Equal(1.5F, TextSizeFactor)
                d.ValidatePosition()
                Assert.Equal(0, d.Boundary.Y)
                d.DesiredHeight = d.Height - 10
                d.Close()
                Assert.False(d.IsDisposed)
                Assert.Equal(d.DesiredHeight, d.Height)
            End Using
        End Sub
    End Class
End Namespace
