' Partial, non-inheritable form class whose two event handlers take no action when raised.
Partial Public NotInheritable Class frmAboutBox

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub LinkVentsim_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkVentsim.LinkClicked

    End Sub

End Class
