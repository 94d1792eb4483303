' Closes the settings dialog when its OK button is clicked.
Imports DevExpress.XtraGrid.Views.Base

Public Class DynamicSimSettings

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        Close()
    End Sub
End Class
