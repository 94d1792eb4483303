Public Class dlgLiveView

    Private Sub pictOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictOnOff.Click
        ' With no mine loaded, a click does nothing.
        If frmMain.CurMine Is Nothing Then Return

        If frmMain.CurMine.Running Then frmMain.CurMine.Running = False Else frmMain.CurMine.Running = True

    End Sub


    Private Sub dlgLiveView_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim path As String = Application.StartupPath + "\images\"
        Me.pictOnOff.Image = Image.FromFile(path + "circomp1.bmp")

    End Sub

    Private Sub btnStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep.Click
        ' Lock(2) and Unlock(2) must stay paired around the single step.
        frmMain.CurMine.manager.Lock(2)

        frmMain.CurMine.SimStep(1)
    
        frmMain.CurMine.manager.Unlock(2)

    End Sub

    Private Sub dlgLiveView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteRegistryKeys("GraphicsUpdate", nmGraphicsUpdate.Value)

        ' Cancelling the close and hiding keeps this form instance alive for reuse, so the refresh
        ' interval is saved on every close attempt.
        e.Cancel = True
        Me.Hide()
        RemoveHandler frmMain.CurMine.SimUpdate, AddressOf UpdateForm
    End Sub


    Private Sub UpdateForm()
        frmMain.Lock(1, 1)
        txtStatus.UiThreadEx(Sub()
                                 If frmMain.CurMine Is Nothing OrElse frmMain.CurMine.manager Is Nothing Then Return
                                 If frmMain.CurMine.Running Then
                                     txtStatus.BackColor = Color.Green

                                 Else
                                     txtStatus.BackColor = Color.Red
                                 End If

                                 Dim hh, mm, ss, tt As Integer

                                 tt = frmMain.CurMine.manager.CurrentTime
                                 ' Integer division splits seconds into fields, e.g. 3725 gives
                                 ' 01:02:05. Hours do not wrap at 24, so 90000 shows 25:00:00.
                                 hh = tt \ 3600
                                 mm = (tt - 3600 * hh) \ 60
                                 ss = tt - 3600 * hh - 60 * mm
                                 txtStatus.Text = "LV " + hh.ToString("D2") + ":" + mm.ToString("D2") + ":" + ss.ToString("D2")
                             End Sub)
        frmMain.Unlock(1)

    End Sub

    Private Sub dlgLiveView_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The handler is added on each activation and removed on deactivation, so the display only
        ' refreshes while this form is active.
        AddHandler frmMain.CurMine.SimUpdate, AddressOf UpdateForm

    End Sub

    Private Sub dlgLiveView_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        RemoveHandler frmMain.CurMine.SimUpdate, AddressOf UpdateForm

    End Sub


    Private Sub btnSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSound.Click
        frmMain.myPlayer1.Play()
    End Sub
End Class
