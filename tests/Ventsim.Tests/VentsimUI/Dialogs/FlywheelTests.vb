Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>J17: the flywheel and airflow confidence progress dialogs.</summary>
    Public Class FlywheelTests

        ' The last progress dialog is closed by hiding it with its cancel button disabled; a later
        ' progress update shows it again.
        <Fact>
        Public Sub FlywheelProgressHidesAtTheEndAndShowsOnUpdate()
            Using d As New dlgAnnualFlywheel()
                d.Show()
                d.closeEnd()
                Assert.False(d.Visible)
                Assert.False(d.Cancel_Button.Enabled)
                d.updateProgressBar()
                Assert.True(d.Visible)
            End Using
        End Sub

        ' Finishing before the trials are done leaves the dialog open and brings the cancel
        ' dialog forward; once continued, closing the progress closes the dialog.
        <Fact>
        Public Sub AirflowConfidenceClosesOnlyWhenNoTrialsAreRunning()
            Using d As New dlgAirflowConfidence()
                d.Show()
                d.CloseEnd()
                d.closeProgressBar(Nothing, EventArgs.Empty)
                Assert.False(d.IsDisposed)
                Assert.True(d.Visible)
            End Using
            Using d As New dlgAirflowConfidence()
                d.Show()
                d.closeProgressBar(Nothing, EventArgs.Empty)
                Assert.True(d.IsDisposed)
            End Using
        End Sub
    End Class
End Namespace
