' The member dlgSimInProgress's Button1 handler calls.
Partial Class dlgSimInProgress

    ''' <summary>
    ''' The handle of the window that holds the mouse capture: True takes it for this window (shown
    ''' without activation, it holds none until then), False gives it back.
    ''' </summary>
    Private Function GetCaptureHandle(take As Boolean) As IntPtr
        Capture = take
        Return If(Capture, Handle, IntPtr.Zero)
    End Function

End Class
