''' <summary>
''' Declares empty stub handlers for loading, timer ticks, closing, live copying and the sound
''' button, plus a private Boolean flag that nothing here reads.
''' </summary>
Public Class dlgLiveView
    Private Sub dlgLiveView_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
    Private Sub tmrLV_Tick(sender As Object, e As EventArgs)
    End Sub
    Private Sub dlgLiveView_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub LiveCopy()
    End Sub
    Private m_flag As Boolean

    Private Sub btnSound_Click(sender As Object, e As EventArgs)
    End Sub
End Class
