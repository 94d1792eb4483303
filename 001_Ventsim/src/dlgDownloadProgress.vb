Imports System.Net
Imports System.Threading.Tasks

''' <summary>
''' TimeOpen is read in Load, so set it before showing the form.
''' </summary>
Public Class dlgDownloadProgress

    '===================================================================================
    ' dlgDownloadProgress - is a simple dialog that is modeless to simply show progress of a
    '   a download.  This could be used as a generic progress
    '   Set TimeOpen = 0 to keep the dialog open otherwise it just closes
    '   the dialog by its self.
    '-----------------------------------------------------------------------------------

    Public TimeOpen As Integer
    Public Message As String
    Public Title As String
    Public Pause As Boolean
    Public StepButton As Boolean
    '---------------------------------------------------------------------------------
    ' BtnCancel_Click
    '---------------------------------------------------------------------------------
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
    End Sub


    Public Sub updateDownload(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)


    End Sub

    Public Sub updateComplete(ByVal sender As Object, ByVal e As DownloadDataCompletedEventArgs)

    End Sub


    '---------------------------------------------------------------------------------
    ' dlgDownloadProgress_Load
    '---------------------------------------------------------------------------------
    Private Async Sub dlgDownloadProgress_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' A zero or negative TimeOpen leaves the dialog open for the caller to close. A positive
        ' value waits and then closes it.
        If (Me.TimeOpen > 0) Then
            ' Load runs before the form is first displayed, so the wait runs off the UI thread.
            Dim openTime As Integer = TimeOpen
            Await Task.Run(Sub() Wait(openTime))
            If Not Me.IsDisposed Then
                Me.Close()
            End If
        End If

    End Sub
End Class
