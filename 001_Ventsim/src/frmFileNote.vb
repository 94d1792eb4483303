''' <summary>
''' An OK/Cancel dialog titled "Edit Filename". Each button sets DialogResult and hides the form,
''' and a title-bar close is cancelled into a hide, so the instance is never disposed and can be
''' shown again.
''' </summary>
Public Class frmFileNote

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub


    Private Sub frmFileNote_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub frmFileNote_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Edit Filename"
    End Sub

End Class
