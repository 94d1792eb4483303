''' <summary>
''' A progress dialog that uses a flag set by its Finish button to decide whether a later close
''' request should focus dlgCancelTrials or close the dialog itself.
''' </summary>
Public Class dlgAirflowConfidence
    Private _alreadyStartedTrials As Boolean = False

    Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnFinish.Click
        ' The flag is set only while the bar is below 1, such as at the 0 that Continue resets it
        ' to.
        If ProgressBar1.Value < 1 Then
            _alreadyStartedTrials = True
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
    End Sub

    Private Sub btnContinue_Click(sender As Object, e As EventArgs) Handles btnContinue.Click
        ProgressBar1.Value = 0
    End Sub

    Public Sub closeProgressBar(sender As Object, e As EventArgs)
        If _alreadyStartedTrials Then dlgCancelTrials.Focus() Else Me.Close()
    End Sub

    Public Sub updateProgressBar()
    End Sub

    Public Sub CloseEnd()
        'Close last progress dialog...
        Me.btnFinish.PerformClick()
    End Sub
End Class
