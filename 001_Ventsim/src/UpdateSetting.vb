''' <summary>
''' A class to hold information about how to download and apply an application update
''' </summary>
<Serializable()>
Public Class UpdateSetting
    ''' <summary>
    ''' the web address of a compiled installer for version checking (or, in the ideal case, the installer from which we will be updating from)
    ''' </summary>
    Public DownloadSourceWebAddress As String

    ''' <summary>
    ''' the web address of a plain text file that just contains the web version number. This is for smaller downloads to see if we want to proceed with the bigger download.
    ''' </summary>
    Public VersionNumberAvailableWebAddress As String

    ''' <summary>
    ''' where we will write download to temp
    ''' </summary>
    Public LocalDownloadTempWriteAddress As String

    ''' <summary>
    ''' where will we download to (the installer script)
    ''' </summary>
    Public LocalDownloadWriteAddress As String

    ''' <summary>
    ''' Where will we store the version info of our latest download so we do not need to keep downloading it every time
    ''' </summary>
    Public LocalDownloadedVersionFile As String

    ''' <summary>
    ''' where to extract to, typically the same as the location to run the app from currently
    ''' </summary>
    Public LocalInstallOverwriteLocation As String

    ''' <summary>
    ''' Final exe name that gets executed/run
    ''' </summary>
    Public FinalExeName As String
    ''' <summary>
    ''' For UAC confirmation where they are updating. 
    ''' </summary>
    Public UserConfirmedTheUpdateFileLocation As String

    ''' <summary>
    ''' what is the process name of the application that will have to shutdown in order for the update to proceed
    ''' </summary>
    Public ApplicationProcessName As String

    ''' <summary>
    ''' Specifies whether to unzip the download, or to execute the download 
    ''' </summary>
    Public UnzipDownloadOrRunDownload As String
    ''' <summary>
    ''' It is possible that something other than a .exe gets downloaded and rather than executing, we need to unzip.
    ''' </summary>
    Public InnoUnpackerLocation As String

    ''' <summary>
    ''' Always update or ask first?
    ''' </summary>
    Public AlwaysUpdate As Boolean

    ''' <summary>
    ''' a blank constructor, needed for serialization
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Callers must pass arguments in this parameter order, which differs from the field order.
    ''' Every argument but the last is a String, so two swapped arguments still compile. The
    ''' ByRef parameters are only read here, so no caller variable is changed.
    ''' </summary>
    Public Sub New(ByRef newDownloadSourceWebAddress As String, ByRef newVersionNumberAvailableWebAddress As String, ByRef newLocalDownloadTempWriteAddress As String, ByRef newLocalDownloadWriteAddress As String, ByRef newLocalInstallOverwriteLocation As String, ByRef newUserConfirmedTheUpdateFileLocation As String, ByRef newFinalExeName As String, ByRef newApplicationProcessName As String, ByRef newLocalDownloadedVersionFile As String, ByRef newUnzipDownloadOrRunDownload As String, ByRef newInnoUnpackerLocation As String, ByRef newAlwaysUpdate As Boolean)
        'make new based on passing args
        DownloadSourceWebAddress = newDownloadSourceWebAddress
        ' Each field is copied straight from its argument with no defaults or checks, so an
        ' argument passed as Nothing leaves that field as Nothing.
        LocalDownloadTempWriteAddress = newLocalDownloadTempWriteAddress
        VersionNumberAvailableWebAddress = newVersionNumberAvailableWebAddress
        LocalDownloadWriteAddress = newLocalDownloadWriteAddress
        LocalInstallOverwriteLocation = newLocalInstallOverwriteLocation
        UserConfirmedTheUpdateFileLocation = newUserConfirmedTheUpdateFileLocation
        ApplicationProcessName = newApplicationProcessName
        LocalDownloadedVersionFile = newLocalDownloadedVersionFile
        FinalExeName = newFinalExeName
        ' UnzipDownloadOrRunDownload is kept as free text, so whatever choice it names is
        ' decided where it is read, not here.
        UnzipDownloadOrRunDownload = newUnzipDownloadOrRunDownload
        InnoUnpackerLocation = newInnoUnpackerLocation
        ' AlwaysUpdate is the only setting that is not a String. When the parameterless
        ' constructor is used, it stays False.
        AlwaysUpdate = newAlwaysUpdate
    End Sub
End Class
