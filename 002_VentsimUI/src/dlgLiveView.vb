''' <summary>
''' Drives and displays the simulation of the current mine held by gFrmMain. The on/off picture
''' toggles Running, and the step button advances one step. UpdateForm shows a status colour and the
''' simulation clock. It is subscribed to SimUpdate only while the form is active. Closing hides the
''' form rather than disposing it.
''' </summary>
Public Class dlgLiveView

    Private Sub pictOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictOnOff.Click
        ' With no mine loaded there is nothing to start or stop.
        If gFrmMain.CurMine Is Nothing Then Return

        If gFrmMain.CurMine.Running Then gFrmMain.CurMine.Running = False Else gFrmMain.CurMine.Running = True

    End Sub


    Private Sub dlgLiveView_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim path As String = IO.Path.Combine(Application.StartupPath, "images")
        Me.pictOnOff.Image = Image.FromFile(IO.Path.Combine(path, "circomp1.bmp"))

    End Sub

    Private Sub btnStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep.Click
        ' Lock 2 is held around the single step so that it runs alone under that lock.
        gFrmMain.CurMine.manager.Lock(2)

        gFrmMain.CurMine.SimStep(1)
    
        gFrmMain.CurMine.manager.Unlock(2)

    End Sub

    Private Sub dlgLiveView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteRegistryKeys("GraphicsUpdate", nmGraphicsUpdate.Value)

        ' Cancelling the close keeps the form and its controls alive, so the same instance can be
        ' shown again.
        e.Cancel = True
        Me.Hide()
        RemoveHandler gFrmMain.CurMine.SimUpdate, AddressOf UpdateForm
    End Sub


    Private Sub UpdateForm()
        gFrmMain.Lock(1, 1)
        ' The update runs on the UI thread while gFrmMain lock 1 is held.
        txtStatus.UiThreadEx(Sub()
                                 ' Skips the update if the mine or its manager is gone when the
                                 ' queued work runs.
                                 If gFrmMain.CurMine Is Nothing OrElse gFrmMain.CurMine.manager Is Nothing Then Return
                                 If gFrmMain.CurMine.Running Then
                                     txtStatus.BackColor = Color.Green

                                 Else
                                     txtStatus.BackColor = Color.Red
                                 End If

                                 Dim hh, mm, ss, tt As Integer

                                 tt = gFrmMain.CurMine.manager.CurrentTime
                                 ' CurrentTime is whole seconds; for example, 3725 gives hh 1, mm
                                 ' 2, ss 5, shown as "LV 01:02:05".
                                 hh = tt \ 3600
                                 mm = (tt - 3600 * hh) \ 60
                                 ss = tt - 3600 * hh - 60 * mm
                                 txtStatus.Text = "LV " + hh.ToString("D2") + ":" + mm.ToString("D2") + ":" + ss.ToString("D2")
                             End Sub)
        gFrmMain.Unlock(1)

    End Sub

    Private Sub dlgLiveView_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        AddHandler gFrmMain.CurMine.SimUpdate, AddressOf UpdateForm

    End Sub

    Private Sub dlgLiveView_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        RemoveHandler gFrmMain.CurMine.SimUpdate, AddressOf UpdateForm

    End Sub


    Private Sub btnSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSound.Click
        gFrmMain.myPlayer1.Play()
    End Sub
End Class
