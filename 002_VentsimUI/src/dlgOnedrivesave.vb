''' <summary>
''' Form that copies the typed file name and the chosen file type into public fields as each
''' changes, so other code can read them.
''' </summary>
Public Class dlgOnedrivesave
    Public filename, filepath, extension As String

    Private Sub ComboBoxFileType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxFileType.SelectedIndexChanged

        ' Holds the item's display text, replaced on every selection change.
        extension = ComboBoxFileType.SelectedItem.ToString

    End Sub

    Private Sub TextBoxFileName_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFileName.TextChanged

        ' Updated on every text change, so it stays Nothing until the box is first edited.
        filename = TextBoxFileName.Text

    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click

    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click

    End Sub

End Class
