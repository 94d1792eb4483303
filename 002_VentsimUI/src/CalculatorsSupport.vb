''' <summary>
''' The help window that dlgCavingBlast's "?" button shows beside the void space method.
''' </summary>
Public Class frmVoidSpaceHelp
    Inherits Form

    Public Sub New()
        Me.Text = "Void Space Method"
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
