Public Class dlgLiveView

    Private Sub pictOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictOnOff.Click
        ' With no mine loaded, a click does nothing.
        If frmMainForm.CurMine Is Nothing Then Return

        If frmMainForm.CurMine.Running Then frmMainForm.CurMine.Running = False Else frmMainForm.CurMine.Running = True

    End Sub


    Private Sub dlgLiveView_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim path As String = Application.StartupPath + "\images\"
        Me.pictOnOff.Image = Image.FromFile(path + "circomp1.bmp")

    End Sub

    Private Sub btnStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep.Click
        ' Lock(2) and Unlock(2) must stay paired around the single step.
        frmMainForm.CurMine.manager.Lock(2)

        frmMainForm.CurMine.SimStep(1)
    
        frmMainForm.CurMine.manager.Unlock(2)

    End Sub

    Private Sub dlgLiveView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteRegistryKeys("GraphicsUpdate", nmGraphicsUpdate.Value)

        ' Cancelling the close and hiding keeps this form instance alive for reuse, so the refresh
        ' interval is saved on every close attempt.
        e.Cancel = True
        Me.Hide()
        RemoveHandler frmMainForm.CurMine.SimUpdate, AddressOf UpdateForm
    End Sub


    Private Sub UpdateForm()
        frmMainForm.Lock(1, 1)
        txtStatus.UiThreadEx(Sub()
                                 If frmMainForm.CurMine Is Nothing OrElse frmMainForm.CurMine.manager Is Nothing Then Return
                                 If frmMainForm.CurMine.Running Then
                                     txtStatus.BackColor = Color.Green

                                 Else
                                     txtStatus.BackColor = Color.Red
                                 End If

                                 Dim hh, mm, ss, tt As Integer

                                 tt = frmMainForm.CurMine.manager.CurrentTime
                                 ' Integer division splits seconds into fields, e.g. 3725 gives
                                 ' 01:02:05. Hours do not wrap at 24, so 90000 shows 25:00:00.
                                 hh = tt \ 3600
                                 mm = (tt - 3600 * hh) \ 60
                                 ss = tt - 3600 * hh - 60 * mm
                                 txtStatus.Text = "LV " + hh.ToString("D2") + ":" + mm.ToString("D2") + ":" + ss.ToString("D2")
                             End Sub)
        frmMainForm.Unlock(1)

    End Sub

    Private Sub dlgLiveView_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The handler is added on each activation and removed on deactivation, so the display only
        ' refreshes while this form is active.
        AddHandler frmMainForm.CurMine.SimUpdate, AddressOf UpdateForm

    End Sub

    Private Sub dlgLiveView_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        RemoveHandler frmMainForm.CurMine.SimUpdate, AddressOf UpdateForm

    End Sub


    Private Sub btnSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSound.Click
        frmMainForm.myPlayer1.Play()
    End Sub
End Class
