Imports Xunit
Imports VentsimUI

Namespace Ventsim.MainWindow

    ''' <summary>The live view over the main window's running mine.</summary>
    <Collection("MainWindow")>
    Public Class LiveViewTests

        ' Raises the form's own events without showing it: its Shown handler reads the image
        ' beside the program, and under the test runner the program is the runner.
        Private Class LiveView
            Inherits dlgLiveView
            Public Sub RaiseActivated()
                OnActivated(EventArgs.Empty)
            End Sub
            Public Function RaiseClosing() As Boolean
                Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
                OnFormClosing(e)
                Return e.Cancel
            End Function
        End Class

        ' While the view is active its Step button steps the main window's own mine and shows its
        ' clock as hours, minutes and seconds on green; closing saves the refresh interval and is
        ' cancelled, so the view stays for reuse.
        <Fact>
        Public Sub StepShowsTheClockAndClosingSavesTheInterval()
            ' A new main window is the one the view reads (gFrmMain).
            Dim mine As LiveMine = New frmMainForm().CurMine
            mine.Running = True
            mine.manager.CurrentTime = 3724
            Using f As New LiveView()
                f.RaiseActivated()
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.btnStep, {EventArgs.Empty})
                Assert.Equal("LV 01:02:05", f.txtStatus.Text)
                Assert.Equal(Color.Green, f.txtStatus.BackColor)
                f.nmGraphicsUpdate.Value = 7
                Assert.True(f.RaiseClosing())
                Assert.False(f.IsDisposed)
                Assert.Equal("7", GetSettingString("GraphicsUpdate", ""))
                ' Closed, the view no longer follows the mine.
                mine.SimStep(100)
                Assert.Equal("LV 01:02:05", f.txtStatus.Text)
            End Using
        End Sub

    End Class

End Namespace
