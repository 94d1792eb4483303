' Dialog that routes its Save and Cancel button clicks to handlers, holding a class-wide NLog
' logger and a read-only frmRefugeMF reference.
Imports NLog

Public Class dlgRefugeSaveTemplate

    Private Shared Logger As NLog.Logger = LogManager.GetCurrentClassLogger()
    Private ReadOnly m_mf As frmRefugeMF

    Private Sub butOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

    End Sub

    Private Sub butCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click

    End Sub
End Class
