Imports System.IO

''' <summary>
''' The globals the main window reads while it loads: the licence check and the modules it found,
''' the window's restore size, the stored settings and the error log.
''' </summary>
Public Module modStartup

    Private Const SettingsAppName As String = "Ventsim"

    ''' <summary>
    ''' The modules the licence server licenses. Empty until CheckLicenseKey finds one, and empty
    ''' whenever the server refuses.
    ''' </summary>
    Public licencedModulesList As New List(Of String)

    ''' <summary>
    ''' The size the main window returns to when the user restores it from maximised.
    ''' </summary>
    Public ventsimWidth As Integer = 1024
    Public ventsimHeight As Integer = 768

    ''' <summary>
    ''' While False, the stored next generation modelling choice is ignored.
    ''' </summary>
    Public nextgenEnabled As Boolean = False

    ''' <summary>
    ''' Sets the main window's menus by licence status.
    ''' </summary>
    Public clsLicenceMenus As New clsLicenseMenus

    ''' <summary>
    ''' Reads a setting from the application's settings store as text, or defaultValue when none
    ''' is stored.
    ''' </summary>
    Public Function GetSettingString(ByVal key As String, ByVal defaultValue As String) As String
        Return CStr(App_Globals.AppGlobal.GetSetting(key, defaultValue))
    End Function

    ''' <summary>
    ''' The file logException appends to, in the user's application data folder.
    ''' </summary>
    Public Function ErrorLogFile() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), SettingsAppName, "errors.log")
    End Function

    ''' <summary>
    ''' Appends the exception's time, type and message to the error log, with its stack trace when
    ''' withStackTrace is True. A log that cannot be written is passed over.
    ''' </summary>
    Public Sub logException(ByVal ex As Exception, Optional ByVal withStackTrace As Boolean = False)
        Dim text As String = Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & ex.GetType().FullName & ": " & ex.Message
        If withStackTrace Then text &= Environment.NewLine & ex.StackTrace
        Trace.WriteLine(text)
        Try
            Directory.CreateDirectory(Path.GetDirectoryName(ErrorLogFile()))
            File.AppendAllText(ErrorLogFile(), text & Environment.NewLine)
        Catch ioEx As IOException
        Catch accessEx As UnauthorizedAccessException
        End Try
    End Sub

    ''' <summary>
    ''' Asks the licence server about the stored licence key and lists the modules it licenses.
    ''' A refused key leaves the list empty.
    ''' </summary>
    Public Sub CheckLicenseKey()
        Dim result As ZalnorexLicensing.LicenseCheckResult = ZalnorexLicensing.LicenseServer.CheckLicenseKey(GetSettingString("LicenseKey", ""))
        licencedModulesList.Clear()
        If result.IsLicensed Then
            licencedModulesList.AddRange(result.LicencedModules)
        End If
    End Sub

    ''' <summary>
    ''' Opens the maker's website, at the address the WebsiteUrl setting names, in the browser.
    ''' </summary>
    Public Sub OpenWebsite()
        Process.Start(GetSettingString("WebsiteUrl", "http://vendor.example/"))
    End Sub

End Module
