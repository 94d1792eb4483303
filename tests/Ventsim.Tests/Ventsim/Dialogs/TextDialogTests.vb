Imports Xunit

Namespace Ventsim.Dialogs

    <Collection("MainWindow")>
    Public Class TextDialogTests

        ' A flag kept in Tag is reset without touching the text the control shows; a flag kept in
        ' Text is reset there.
        <Fact>
        Public Sub ResetKeepsTheTextOfTagFlaggedControls()
            Using f As New dlgText()
                Dim page As New Panel
                Dim tagged As New TextBox With {.Tag = "1", .Text = "Level 3"}
                Dim inText As New TextBox With {.Text = "2"}
                page.Controls.Add(tagged)
                page.Controls.Add(inText)
                f.ResetControlColourFlag(page)
                Assert.Equal("Level 3", tagged.Text)
                Assert.Equal("0", CStr(tagged.Tag))
                Assert.Equal("0", inText.Text)
            End Using
        End Sub

    End Class

End Namespace
