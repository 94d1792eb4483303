''' <summary>
''' The dialog that dlgAirflowConfidence.closeProgressBar brings to the front while trials already
''' started are being cancelled.
''' </summary>
Public Class dlgCancelTrials
    Inherits Form

    Public Sub New()
        Me.Text = "Cancel Trials"
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
