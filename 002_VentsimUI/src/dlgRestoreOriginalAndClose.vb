''' <summary>
''' Clicking OK hides this dialog by clearing its visibility instead of closing it.
''' </summary>
Public Class dlgRestoreOriginalAndClose

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        Visible = False
    End Sub

End Class
