' Shows a message in a word-wrapped text box under an optional window title, and the caller must
' set both public fields before the form loads, because they are read only in the Load handler.
Imports VB = Microsoft.VisualBasic

Public Class dlgFileNote
    Public messageToShow As String
    Public titleToShow As String

    Private Sub dlgFileNote_Load(
        ByVal sender As System.Object,
        ByVal e As System.EventArgs
    ) Handles MyBase.Load

        Me.textBox.WordWrap = True
        Me.textBox.Text = messageToShow
        ' When no title is supplied, the form keeps its existing caption.
        If titleToShow IsNot Nothing Then
            Me.Text = titleToShow
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Close()
    End Sub

    Private Sub dlgFileNote_FormClosing(ByVal sender As System.Object, ByVal e As Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    End Sub
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Cancel disposes the form directly, while OK only calls Close.
        Me.Dispose()
    End Sub
End Class
