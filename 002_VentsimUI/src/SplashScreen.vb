''' <summary>
''' Closes the splash screen on any key release; its Disposed handler does nothing.
''' </summary>
Public Class SplashScreen

    Private Sub SplashScreen_KeyUp(sender As Object, e As EventArgs) Handles MyBase.KeyUp
        Me.Close()
    End Sub

    Private Sub Splash_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
    End Sub
End Class
