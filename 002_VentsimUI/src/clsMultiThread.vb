' Groups the application's background work behind one object. It holds thread references for
' saving, archiving, license and network checks, simulation, sensors, connection, dynamic
' simulation, screen capture, sensor log saving and cancel dialogs, plus screen-capture status
' fields and notification methods. Several entry points take a Boolean multi-thread flag. As
' shown, AllThreadsClosed, ScreenCaptureStart and ScreenCaptureInProgress return True, the lookup
' functions return Nothing, and the subs have empty bodies. One NLog logger is shared by all
' instances.
Imports System.IO
Imports VentsimConnect
Imports VentsimObjects
Imports SensorGenerator
Imports System.Drawing.Imaging
Imports System.Threading
Imports NLog

Public Class clsMultiThread
#Region "Back Up File Check"
    Private FI As FileInfo
    Public noticeString() As String
#End Region

#Region "Threads"
    ' Global Multi-Thread Control
    Private BackgroundSimLock As String
    Private BackgroundSimInProgress As Boolean

    ' Use one thread at a time for background check
    Public threadBackgroundSave As Threading.Thread
    Public threadBackgroundArchive As Threading.Thread
    Public threadBackgroundCheckLicense As Threading.Thread
    Public threadBackgroundCheckLicenseBackup As Threading.Thread
    Public threadBackgroundNetworkCheck As Threading.Thread
    Public threadLocalServerCheck As Threading.Thread
    Public threadBackgroundSim As Threading.Thread
    Public threadBackgroundSensors As Threading.Thread
    Public threadBackgroundConnect As Threading.Thread
    Public threadDynaSim As Threading.Thread

    ' The Screen Capture Thread is SAFE to run in parallel
    Public threadScreenCap As Threading.Thread

    ' Background-only Threads
    Public threadBackgroundSensorLogSave As Threading.Thread
    ' User will be presented with cancel threads
    Public threadCancelSim As Threading.Thread
    Public threadCancelFind As Threading.Thread

    ''' <summary>
    ''' Returns True without checking any thread field, so a caller waiting for True goes on at
    ''' once.
    ''' </summary>
    Public Function AllThreadsClosed() As Boolean
        Return True
    End Function
#End Region

#Region "Screen Capture"

    Private winN As Integer
    Private controlN As Integer
    Private captureInProgress As Boolean
    Private errorLevel As Integer

    Public screenCaptureType As Integer
    Public captureFailure As Boolean
    Public captureFailureMessage As String

    ''' <summary>
    ''' Shared, so every clsMultiThread instance sees one value rather than one per object.
    ''' </summary>
    Private Shared lastNotice As String

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Returns True whatever windowN is.
    ''' </summary>
    Public Function ScreenCaptureStart(windowN As Integer) As Boolean
        Return True
    End Function

    Public Sub ScreenCaptureEnd()


    End Sub

    Public Sub CheckLocalServer(multiThread As Boolean)

    End Sub

    ''' <summary>
    ''' Returns True on every call.
    ''' </summary>
    Public Function ScreenCaptureInProgress() As Boolean

        Return True

    End Function

    Private Function GetEncoder(format As ImageFormat) As ImageCodecInfo
        Return Nothing
    End Function

    Private Sub ScreenCaptureThread()

    End Sub

    ''' <summary>
    ''' Three overloads share this name, and the argument list decides which one runs. One takes a
    ''' type and format, another adds size, quality and dimension bounds, and the third adds a
    ''' second type string. Each returns Nothing.
    ''' </summary>
    Private Function sVideoFileName(type As String, format As typeVideoFormat) As String

        Return Nothing

    End Function

    Private Function sVideoFileName(type As String, sizeType As Drawing.Size,
                                    Quality As typeVideoQuality, format As typeVideoFormat,
                                    minDim As Single, maxDim As Single) As String
        Return Nothing
    End Function

    Private Function sVideoFileName(type As String, type2 As String, sizeType As Drawing.Size,
                                    Quality As typeVideoQuality, format As typeVideoFormat,
                                    minDim As Single, maxDim As Single) As String
        Return Nothing
    End Function

    Private Function sVideoSize(type As typeVideoSize) As Drawing.Size
        Return Nothing
    End Function

    Public Sub DynaThread()

    End Sub

    Public Sub WaitBackgroundFileSave()

    End Sub

    Public Sub KillAllThreads()

    End Sub

    Public Sub WaitBackgroundSim()

    End Sub

#End Region

#Region "File Save Backup"

    Private Sub SensorLogFileThread()

    End Sub

    Public Sub SensorLogFile(ByVal MultiThread As Boolean)

    End Sub

    ' Show the Image of Process in Progress
    Public Sub ShowSimCancel()

    End Sub

    ' Show the Image of Process in Progress
    Public Sub ShowFindCancel(Optional title As String = "")

    End Sub

    ' Hide the Image of Process in Progress
    Public Sub HideSimInProgess()

    End Sub

    ' Hide the Image of Process in Progress
    Public Sub HideFindInProgressDialog()

    End Sub

    Public Sub UpdateSensors(ByVal MultiThread As Boolean)

    End Sub

    Public Sub UpdateConnect(ByVal MultiThread As Boolean)

    End Sub

    Private Sub UpdateConnectThread()

    End Sub

    Public Sub UpdateSensorThread()

    End Sub

    ' Make a backup of the file
    Public Sub FileBackupSave(ByVal MultiThread As Boolean)


    End Sub

    ' Make a backup of the file
    Public Sub FileArchiveSave(ByVal MultiThread As Boolean)

    End Sub

    Private Sub FileArchiveSaveThread()

    End Sub

    Public Sub PictureEncrypt(ByVal filename As String)

    End Sub

    Private Sub DynaSimThread()

    End Sub

    ' Do the dynamic sim before a regular sim, if needed
    Public Sub DoDynaSim()

    End Sub

    Public Sub AutoSim(ByVal MultiThread As Boolean)

    End Sub

    Private Sub AutoSimThread()

    End Sub

#End Region

#Region "License Check"

    Public Sub BackupCheckForValidLicense()


    End Sub

    ''' <summary>
    ''' RFile defaults to updatelog6.rtf, the same default as CheckForLicenseAndUpdates2 and
    ''' CheckForNewUpdates, so all three use the same file when callers omit it.
    ''' </summary>
    Public Sub CheckForLicenseAndUpdates(multiThread As Boolean, Optional RFile As String = "updatelog6.rtf")


    End Sub

    Private Sub CheckForLicenseAndUpdates2(Optional RFile As String = "updatelog6.rtf")

    End Sub

#End Region

#Region "Network License Check"
    Public Sub CheckForNetworkLicense(multiThread As Boolean)

    End Sub

#End Region

#Region "Borrowed License Check"

    ' Used in scheduling menu and update
    Public Sub CheckForBorrowedLicense(multiThread As Boolean)

    End Sub
#End Region

#Region "New Version Check"
    ''' <summary>
    ''' Returns Nothing rather than an empty array, so callers that index or loop over the result
    ''' must check for Nothing first.
    ''' </summary>
    Public Function CheckForNewUpdates(showAll As Boolean, Optional RFile As String = "updatelog6.rtf") As String()
        Return Nothing
    End Function

#End Region

#Region "New Message Check"

    ' Display the message counter
    Public Sub DisplayMessageNotification(messageCount As Integer)


    End Sub

    ''' <summary>
    ''' The optional always flag is False when omitted.
    ''' </summary>
    Public Sub DisplayNotifyBox(contents As String(), Optional always As Boolean = False)

    End Sub

    ''' <summary>
    ''' The signature matches EventHandler, so AddHandler can attach it to a button's Click event.
    ''' </summary>
    Private Sub NotifyBoxOK_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub NotifyBoxClose_Click(sender As Object, e As EventArgs)

    End Sub

#End Region

#Region "Trouble Shooting"
    ''' <summary>
    ''' Shared and set up once when the class is first used. GetCurrentClassLogger names the logger
    ''' after this class, so NLog configuration can filter its entries by class.
    ''' </summary>
    Private Shared Logger As NLog.Logger = LogManager.GetCurrentClassLogger()

#End Region

End Class
