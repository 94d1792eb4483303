' Shows the progress of a file download in a dialog. updateDownloadHttpClient and
' updateCompleteHttpClient may be called from a worker thread, so each one re-posts itself to the
' UI thread before it touches any control. Sizes are shown in KB up to 1,000,000 bytes and in MB
' above that. On completion the dialog cancels the token source, aborts the download thread and
' disposes the client. httpClient, cancellationTokenSource and longDownloadTask must therefore be
' assigned before Cancel is clicked or completion is reported, because those paths dereference
' them.
Imports VentsimData
Imports ChasmLicensing
Imports VentsimObjects
Imports System.Threading

Imports NLog

Public Class dlgDownloadProgress

    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

    Public TimeOpen As Integer
    Public Pause As Boolean
    Public StepButton As Boolean

    ''' <summary>
    ''' These are set only by the constructor and default to empty strings.
    ''' </summary>
    Private ReadOnly Address As String
    Private ReadOnly Destination As String

    ' Used for Cancellation of Downloads
    Private httpClient As HttpClientDownloaderWithProgress
    Private cancellationTokenSource As CancellationTokenSource
    Private longDownloadTask As Thread

    Public Sub New(Optional Address As String = "", Optional Destination As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.Address = Address
        Me.Destination = Destination

    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click

        ' This only signals the token; stopping the download is left to whatever code observes it.
        cancellationTokenSource.Cancel()

    End Sub

    Private Sub CancelLongDownload()

        If longDownloadTask.IsAlive Then
            httpClient.CancelDownload = True
        End If

    End Sub

    Public Sub updateDownloadHttpClient(totalFileSize As Long?, totalBytesDownloaded As Long, progressPercentage As Double?)
        Dim message As String
        Dim sizeSuffix As String
        Dim fileSize As String
        Dim sizeDownloaded As String

        ' If invoked by a thread
        If Me.InvokeRequired Then
            ' BeginInvoke queues the same call on the UI thread and returns at once. Exiting here
            ' keeps the worker thread from touching controls.
            Me.BeginInvoke(New Action(Of Long?, Long, Double?)(AddressOf updateDownloadHttpClient), totalFileSize, totalBytesDownloaded, progressPercentage)
            Exit Sub
        End If

        If totalFileSize.HasValue Then
            ' For example, a total of 1,500,000 bytes with 750,000 received gives "Downloading
            ' 0.75 MB of 1.5 MB". A total of exactly 1,000,000 bytes is shown as 1000 KB.
            If totalFileSize <= 1000000 Then
                sizeSuffix = " KB"
                fileSize = Math.Round(totalFileSize.Value / 1000, 2)
                sizeDownloaded = Math.Round(totalBytesDownloaded / 1000, 2)
            Else
                sizeSuffix = " MB"
                fileSize = Math.Round(totalFileSize.Value / 1000000, 2)
                sizeDownloaded = Math.Round(totalBytesDownloaded / 1000000, 2)
            End If

            message = "Downloading " & sizeDownloaded & sizeSuffix & " of " & fileSize & sizeSuffix
            LblProgress.Text = CInt(progressPercentage) & "%"

            ' The rounded percentage must lie within the progress bar's range, which is 0 to 100
            ' by default.
            Me.ProgressBar1.Value = CInt(progressPercentage)

        Else
            ' An unknown total size is reported as a failure, and the progress bar and percentage
            ' label stay unchanged.
            message = "Download Failed"

        End If

        Me.txtMessage.Text = message

    End Sub

    Public Sub updateCompleteHttpClient(totalBytesDownloaded As Long, cancelled As Boolean?)
        Dim message As String
        Dim sizeSuffix As String
        Dim sizeDownloaded As String

        ' If invoked by a thread
        If Me.InvokeRequired Then
            Me.BeginInvoke(New Action(Of Long, Boolean?)(AddressOf updateCompleteHttpClient), totalBytesDownloaded, cancelled)
            Exit Sub
        End If

        ' A Nothing value compares as unknown rather than True, so it is reported as a completed
        ' download.
        If cancelled = True Then
            message = "Download Cancelled"
        Else
            If totalBytesDownloaded <= 1000000 Then
                sizeSuffix = " KB"
                sizeDownloaded = Math.Round(totalBytesDownloaded / 1000, 2)
            Else
                sizeSuffix = " MB"
                sizeDownloaded = Math.Round(totalBytesDownloaded / 1000000, 2)
            End If

            message = "Downloaded " & sizeDownloaded & sizeSuffix

        End If

        Me.txtMessage.Text = message

        cancellationTokenSource.Cancel()
        longDownloadTask.Abort()

        httpClient.Dispose()

    End Sub

End Class
