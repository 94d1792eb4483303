''' <summary>
''' Progress form whose cancel button only sets the public cancel flag.
''' </summary>
Public Class Convert3DProgress

    Public cancel As Boolean
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        cancel = True
    End Sub

End Class
