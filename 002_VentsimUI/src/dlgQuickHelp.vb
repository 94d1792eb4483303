' Dialog class whose BtnCopy, OK_Button and Cancel_Button clicks are bound through Handles
' clauses, while BtnOK_Click carries no Handles clause here.
Imports VentsimSimulation
Imports VentsimUI.Util

Public Class dlgQuickHelp

    Private Sub BtnOK_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BtnCopy_Click(sender As Object, e As EventArgs) Handles BtnCopy.Click
    End Sub


    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
    End Sub
End Class
