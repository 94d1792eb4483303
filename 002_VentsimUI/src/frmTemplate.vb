''' <summary>
''' Form carrying a template number and a text description in public fields, with handlers attached
''' to its layout panel's paint, note box text change and OK button click.
''' </summary>
Public Class frmTemplate
    Public templateNumber As Long
    Public textDesc As String

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub txtNote_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNote.TextChanged

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

    End Sub


End Class
