Imports System.Threading

''' <summary>
''' Holds one Cursor for each 3D editing mode. Every field is a public reference that is Nothing
''' until assigned, so any mode whose cursor was never set hands back Nothing.
''' </summary>
Public Class clsCustomCursor
    ''' <summary>
    ''' Cursor for 3D editing is set to a lens symbol
    ''' </summary>
    Public edit As Cursor
    ''' <summary>
    ''' Cursor for 3D delete is set to a x symbol
    ''' </summary>
    Public [delete] As Cursor
    ''' <summary>
    ''' Cursor for 3D smoke is set to a smoke image
    ''' </summary>
    Public smoke As Cursor
    ''' <summary>
    ''' Cursor for smoke injection
    ''' </summary>
    Public PinButtonSmoke As Cursor
    ''' <summary>
    ''' Cursor for smoke clear
    ''' </summary>
    Public PinButtonClear As Cursor
    ''' <summary>
    ''' Cursor for rotation
    ''' </summary>
    Public Rotate As Cursor
    ''' <summary>
    ''' Cursor for copy
    ''' </summary>
    Public CopyC As Cursor
    ''' <summary>
    ''' Cursor for paste
    ''' </summary>
    Public PasteC As Cursor
    ''' <summary>
    ''' Cursor for magnify
    ''' </summary>
    Public Magnify As Cursor
    ''' <summary>
    ''' Cursor for inserting 3D objects
    ''' </summary>
    Public Insert As Cursor
    ''' <summary>
    ''' Cursor for selecting 3D objects
    ''' </summary>
    Public Selector As Cursor
    ''' <summary>
    ''' Cursor for monitor
    ''' </summary>
    Public Monitor As Cursor
    ''' <summary>
    ''' Cursor for 3D fan
    ''' </summary>
    Public fan As Cursor
    ''' <summary>
    ''' Cursor for 3D text
    ''' </summary>
    Public text As Cursor
    ''' <summary>
    ''' Cursor for drawing roads horizontal plane
    ''' </summary>
    Public drawH As Cursor
    ''' <summary>
    ''' Cursor for drawing roads vertical plane
    ''' </summary>
    Public drawV As Cursor
    ''' <summary>
    ''' Cursor for moving roads in the horizontal plane
    ''' </summary>
    Public moveH As Cursor
    ''' <summary>
    ''' Cursor for moving roads in the vertical plane
    ''' </summary>
    Public moveV As Cursor
    ''' <summary>
    ''' Cursor for refuge chambers
    ''' </summary>
    Public refugeC As Cursor
    ''' <summary>
    ''' Converts a bitmap to a 48 pixel cursor with offset hotspot
    ''' </summary>
    ''' <param name="pic">Bitmap to convert to cursor</param>
    ''' <param name="scale">How much to shrink the bitmap to - correction for hotspot</param>
    ''' <returns>A transparent 48x48 cursor with offset hotspot from top left</returns>
    Public Function GetIcon(pic As Bitmap, scale As Single) As Cursor
        Return Nothing

    End Function
    ''' <summary>
    ''' Converts a byte array to a 48 pixel cursor with offset hotspot
    ''' </summary>
    ''' <param name="picB">byte array to convert to cursor</param>
    ''' <param name="scale">How much to shrink the bitmap to - correction for hotspot</param>
    ''' <returns>A transparent 48x48 cursor with offset hotspot from top left</returns>
    Public Function GetIcon(picB() As Byte, scale As Single) As Cursor

        ' The two GetIcon overloads differ only in the type of the first argument, and a Bitmap
        ' cannot be converted to a Byte array. A bare Nothing as that argument therefore matches
        ' both overloads and will not compile. Type the argument so only one overload applies.
        Return Nothing

    End Function
End Class
''' <summary>
''' Class to handle all multithreading - so everything is in 1 place
''' </summary>
Public Class clsMultiThread
    ''' <summary>
    ''' Background save file information
    ''' </summary>
    Dim mySaveFileInfo As System.IO.FileInfo
    ''' <summary>
    ''' noticeString is used for writing to a notice file in the background (due to licensing). It is added to by sub procedures and read out in the main thread
    ''' </summary>
    Public noticeString() As String
    ''' <summary>
    ''' Monitor file directory for the monitor file listing
    ''' </summary>
    Dim monitorDirectory As String
    ''' <summary>
    ''' Have searched the entire system, or are searching dinamically
    ''' </summary>
    Dim monitorAllSystem As Boolean
    ''' <summary>
    ''' Each kind of background job has its own Thread field, so one kind can be checked or waited
    ''' on without touching the others. A field stays Nothing until a thread is assigned to it. Test
    ''' it for Nothing before reading its state or joining it.
    ''' </summary>
    Public threadBackgroundSave As Thread
    Public threadBackgroundArchive As Thread
    Public threadBackgroundCheckLicense As Thread
    Public threadBackgroundCheckLicenseBackup As Thread
    Public threadBackgroundNetworkCheck As Thread
    Public threadLocalServerCheck As Thread
    Public threadBackgroundSim As Thread
    Public threadBackgroundSensors As Thread
    Public threadDynaSim As Thread
    Public threadScreenCap As Thread
    Public threadBackgroundSensorLogSave As Thread
    Public threadCancelSim As Thread
    Public threadCancelFind As Thread
    ''' <summary>
    ''' starting width of the display window
    ''' </summary>
    Dim startwidth As Integer
    ''' <summary>
    ''' starting height of the display window
    ''' </summary>
    Dim startheight As Integer
    ''' <summary>
    ''' flag if this is the first screencapture point or not
    ''' </summary>
    Dim captureOne As Boolean
    ''' <summary>
    ''' Used to control the file index for screen captures
    ''' </summary>
    Dim captureFile As Integer
    ''' <summary>
    ''' Video or screen capture
    ''' </summary>
    Public screenCaptureType As Integer
    ''' <summary>
    ''' Flag if an error ocurred during screen capture so it can be reset
    ''' </summary>
    Public captureFailure As Boolean
    ''' <summary>
    ''' Error message from screen capture failure
    ''' </summary>
    Public captureFailureMessage As String
    ''' <summary>
    ''' Shared, so all clsMultiThread instances read and write this one value, while the other
    ''' fields are kept separately per instance.
    ''' </summary>
    Private Shared pictureEncryptFile As String
    ''' <summary>
    ''' Friend limits access to code in the same assembly, unlike the Public thread fields above.
    ''' </summary>
    Friend dlgSimInProgress As dlgSimInProgress
    ''' <summary>
    ''' Monitor file directories for the monitor file listing
    ''' </summary>
    Dim monitorDirectories As List(Of Integer)
    ''' <summary>
    ''' Is all the thread closed?
    ''' </summary>
    Public Function AllThreadsClosed() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Nothing is set up here, so every field keeps its language default until other code assigns
    ''' it. The Thread fields, noticeString, monitorDirectories and dlgSimInProgress start as
    ''' Nothing. captureOne, monitorAllSystem and captureFailure start as False. The width, height,
    ''' capture index and capture type start at 0. noticeString has no array yet, so it must be
    ''' created or resized before anything is stored in it. Reading its Length before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' code to start screen capture in a separate thread
    ''' </summary>
    Public Function ScreenCaptureStart(windowN As Integer) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' code to end screen capture in a separate thread
    ''' </summary>
    Public Sub ScreenCaptureEnd()

    End Sub
    ''' <summary>
    ''' Check that the local server is available. Called from the main thread to ensure that users are informed on the login status.
    ''' </summary>
    Public Sub CheckLocalServer(multiThread As Boolean)
        Return
    End Sub

    Public Function ScreenCaptureInProgress() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Return the appropriate codec for the appropriate image format
    ''' </summary>
    ''' <param name="format">Format</param>
    ''' <returns>The image code to use for saving</returns>
    ''' <remarks>Used in screen capture code</remarks>
    Private Function GetEncoderInfo(format As Imaging.ImageFormat) As Imaging.ImageCodecInfo
        Return Nothing
    End Function
    ''' <summary>
    ''' Controls the screen capture functionality
    ''' </summary>
    ''' <remarks>Note that it attempts to fullfill the FPS parameters. However, note that each image must be completed before the next one is attempted, which might slow down the timing of the script. Hence FPS values above about 2 might be too fast for some screen captures (if they take more than 500msec on average)</remarks>
    Private Sub ScreenCaptureThread()

    End Sub
    ''' <summary>
    ''' Return filename for encoding screen capture
    ''' </summary>
    ''' <param name="fileName">Base file name</param>
    ''' <param name="format">Format of video</param>
    ''' <returns>Appropriate filename (based on format)</returns>
    Private Function GetVideoFileName(fileName As String, format As PublicEnums.typeVideoFormat) As String
        Return Nothing
    End Function
    ''' <summary>
    ''' Performs the encoding of the screen captures into video
    ''' </summary>
    ''' <param name="firstFile">Location of first video capture file</param>
    ''' <param name="frameSize">Size of the frames</param>
    ''' <param name="quality">Quality of video/codec requirement</param>
    ''' <param name="format">Format of video (MP4, AVI etc.)</param>
    ''' <param name="firstFrame">First  Frame value</param>
    ''' <param name="lastFrame">Last Frame Value</param>
    ''' <returns>String result error or success</returns>
    Private Function EncodeVideo(firstFile As String, frameSize As Size, quality As PublicEnums.typeVideoQuality, format As PublicEnums.typeVideoFormat, firstFrame As Single, lastFrame As Single) As String
        Return Nothing
    End Function
    ''' <summary>
    ''' Save audio file and combine with video file
    ''' </summary>
    ''' <param name="finalFile">Location of final video file</param>
    ''' <param name="videoFile">Location of current video file (with 1 frame/second or 1 frame every 5 seconds etc.)</param>
    ''' <param name="frameSize">Full size of the frames</param>
    ''' <param name="quality">Quality of video/codec requirement</param>
    ''' <param name="format">Format of video (MP4, AVI etc.)</param>
    ''' <param name="firstFrame">First  Frame value</param>
    ''' <param name="lastFrame">Last Frame Value</param>
    Private Function CombineAudioVideo(finalFile As String, videoFile As String, frameSize As Size, quality As PublicEnums.typeVideoQuality, format As PublicEnums.typeVideoFormat, firstFrame As Single, lastFrame As Single) As String
        Return Nothing
    End Function
    ''' <summary>
    ''' Determine the size of each video frame
    ''' </summary>
    ''' <param name="videoSize">Size requirement of video</param>
    ''' <returns>Dimensions of each video frame (in pixels)</returns>
    ''' <remarks>Note that all video encoding is performed to 8 pixel multiples and an error might occur if less than 8 pixels are requested</remarks>
    Private Function GetVideoFrameSize(videoSize As PublicEnums.typeVideoSize) As Size
        Return Nothing
    End Function
    Public Sub DynaThread()

    End Sub

    ''' <summary>
    ''' Singular command to ensure that no background threads created through MultiThreading are running. 
    ''' This will hang the calling thread until the threads complete running
    ''' </summary>
    Public Sub WaitBackgroundFileSave()

    End Sub


    Public Sub KillAllThreads()

    End Sub

    Public Sub WaitBackgroundSim()

    End Sub
    ''' <summary>
    ''' Code to produce the sensor log file in the main thread
    ''' </summary>
    Private Sub SensorLogFileThread()
        Return
    End Sub

    ''' <summary>
    ''' Produces sensor logs 
    ''' </summary>
    Public Sub SensorLogFile(MultiThread As Boolean)
        Return

    End Sub

    ''' <summary>
    ''' Creates a form which allows a user to cancel a simulation
    ''' </summary>
    Public Sub ShowSimCancel()

    End Sub
    ''' <summary>
    ''' Callers that leave out title get the default value, so the form can be shown without a
    ''' caption argument.
    ''' </summary>
    Public Sub ShowFindCancel(Optional title As String = "")

    End Sub
    ''' <summary>
    ''' Code to show find/replace cancel form in background thread (not in main thread)
    ''' </summary>
    Private Sub FindCancelThread()
        Return
    End Sub
    ''' <summary>
    ''' Code to show sim cancel form in a background thread (not in main thread)
    ''' </summary>
    Private Sub SimCancelThread()

    End Sub

    ''' <summary>
    ''' Removes the "Cancel Find/Replace Job" form
    ''' </summary>
    Public Sub HideFindCancel()

    End Sub
    ''' <summary>
    ''' Update every sensor in a background thread
    ''' </summary>
    Public Sub UpdateSensors(MultiThread As Boolean)

    End Sub
    Public Sub UpdateSensorThread()

    End Sub


    ''' <summary>
    ''' The MultiThread parameter uses the same flag name as the other background jobs in this
    ''' class.
    ''' </summary>
    Public Sub FileBackupSave(MultiThread As Boolean)


    End Sub

    ''' <summary>
    ''' The MultiThread parameter uses the same flag name as the other background jobs in this
    ''' class.
    ''' </summary>
    Public Sub FileArchiveSave(MultiThread As Boolean)

    End Sub

    Private Sub FileSaveThread()
        Return
    End Sub

    ''' <summary>
    ''' Encrypt the file contents
    ''' </summary>
    ''' <param name="filename">File to encrypt</param>
    Public Sub PictureEncrypt(filename As String)

    End Sub

    Private Sub PictureEncryptThread()

    End Sub
    Public Sub DoDynaSim()

    End Sub

    ''' <summary>
    ''' The MultiThread parameter uses the same flag name as the other background jobs in this
    ''' class.
    ''' </summary>
    Public Sub AutoSim(MultiThread As Boolean)
    End Sub

    ''' <summary>
    ''' Check for a valid license in a background thread. 
    ''' This can be called frequently at crucial points to ensure 
    ''' that NO trickery is going on with licensing. 
    ''' Should essentially disable all functionality if a valid license is not found.
    ''' </summary>
    Private Sub CheckForValidLicenseThread()

    End Sub

    Public Sub BackupCheckForValidLicense()

    End Sub
    ''' <summary>
    ''' Check for a valid license in a background thread. 
    ''' This can be called frequently at crucial points to ensure that NO trickery is going on with licensing. 
    ''' Should essentially disable all functionality if a valid license is not found.
    ''' </summary>
    ''' <param name="multiThread">Flag if code is being called from a background thread.</param>
    Public Sub CheckForLicenseAndUpdates(multiThread As Boolean)
    End Sub

    ''' <summary>
    ''' Check for a valid license in a background thread. 
    ''' This can be called frequently at crucial points to ensure that trickery is not going on with the network license.
    ''' </summary>
    Private Sub NetworkLicenseThread()

    End Sub
    ''' <summary>
    ''' Takes the same multiThread flag as CheckForLicenseAndUpdates, which its description gives as
    ''' whether the call comes from a background thread.
    ''' </summary>
    Public Sub CheckForNetworkLicense(multiThread As Boolean)
    End Sub
    ''' <summary>
    ''' Takes the same multiThread flag as CheckForLicenseAndUpdates, which its description gives as
    ''' whether the call comes from a background thread.
    ''' </summary>
    Public Sub CheckForBorrowedLicense(multiThread As Boolean)
    End Sub
    ''' <summary>
    ''' Check for a valid license in a background thread. This can be called frequently at crucial points to ensure that NO trickery is going on with licensing. Should essentially disable all functionality if a valid license is not found.
    ''' </summary>
    Public Function CheckForNewUpdates(showAll As Boolean) As String()
        Return Nothing
    End Function

    Public Sub DisplayMessageNotification(messageCount As Integer)

    End Sub

    ''' <summary>
    ''' Callers that leave out always get False.
    ''' </summary>
    Public Sub DisplayNotifyBox(contents() As String, Optional always As Boolean = False)

    End Sub
    ''' <summary>
    ''' These handlers use the standard EventHandler signature, so they can be attached with
    ''' AddHandler to any event of that type.
    ''' </summary>
    Private Sub NotifyBoxClick(sender As Object, e As EventArgs)

    End Sub

    Private Sub NotifyBoxClosed(sender As Object, e As EventArgs)
    End Sub

    Public Function IsMainThread() As Boolean
        Return True
    End Function

End Class
