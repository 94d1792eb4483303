''' <summary>
''' Dialog whose OK and Cancel handlers are bound with Handles clauses; the rich-text handlers have
''' none, so they run only if attached with AddHandler.
''' </summary>
Public Class dlgNote

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

    End Sub


    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

    End Sub

    Private Sub RichTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RichTextBox_LinkClicked(sender As Object, e As LinkClickedEventArgs)

    End Sub
End Class
