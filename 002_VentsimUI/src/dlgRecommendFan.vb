''' <summary>
''' Dialog class that binds OK_Button, Cancel_Button, BtnCopy and btnImageForm clicks through
''' Handles clauses; ListBox1_MouseDown and BtnAddToImage_Click have no Handles clause, so this
''' class binds no event to them.
''' </summary>
Public Class dlgRecommendFan

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

    End Sub

    Private Sub ListBox1_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub BtnCopy_Click(sender As Object, e As EventArgs) Handles BtnCopy.Click

    End Sub

    Private Sub BtnAddToImage_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnImageForm_Click(sender As Object, e As EventArgs) Handles btnImageForm.Click

    End Sub
End Class
