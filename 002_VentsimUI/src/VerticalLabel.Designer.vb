Partial Public Class VerticalLabel

    Private components As System.ComponentModel.Container


    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

    End Sub

End Class
