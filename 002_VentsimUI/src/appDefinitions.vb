' Module-wide shared state for the application: a logger, localized cross-section shape names and
' the culture settings read at startup. Module fields are initialised once, on first use of the
' module, so every caller sees the same logger, name array and culture objects.
Imports NLog

Public Module appDefinitions

#Region "Logging"

    ''' <summary>
    ''' GetCurrentClassLogger names this logger after the declaring module, and Friend scope lets
    ''' all code in the assembly log through it.
    ''' </summary>
    Friend logger As NLog.Logger = LogManager.GetCurrentClassLogger

#End Region

#Region "Default const values"

    ''' <summary>
    ''' Names are read from resources, so they follow the UI language; the order is fixed, with
    ''' index 0 square through index 4 irregular.
    ''' </summary>
    Public defaultShapeNames As String() = {
                                 My.Resources.Enum_square,
                                 My.Resources.Enum_round,
                                 My.Resources.Enum_arched,
                                 My.Resources.Enum_shanty,
                                 My.Resources.Enum_irregular}
    ''' <summary>
    ''' These hold the culture objects read at module initialisation and are not re-read, so a later
    ''' culture change leaves them as they were.
    ''' </summary>
    Public gDefaultCulture As Globalization.CultureInfo = My.Application.Culture
    Public gDefaultCultureNumberFormat As Globalization.NumberFormatInfo = My.Application.Culture.NumberFormat

    Private cachedText As String = ""

    Public Sub SetDefaultSettings()

    End Sub

    Public Sub PopulateSensors()

    End Sub

    Public Function SelectionMenuBuild(ByVal subHandle As EventHandler) As Object()
        Return Nothing
    End Function

    Public Sub InitiateDefaults()

    End Sub

    Public Sub SetCultureDefault()

    End Sub

    Public Function GetAutoUpdateAvailableVersion() As String
        Return Nothing
    End Function

    Public Function gcFolderLogPath() As String
        Return Nothing
    End Function

    Public Function gcFolderCopyPath() As String
        Return Nothing
    End Function

    Public Function gcFolderCopyEventsPath() As String
        Return Nothing
    End Function

    Public Function gcVentsimArchive(ByVal fileName As String) As String
        Return Nothing
    End Function

    Public Function gcFolderVentlogOffline(ByVal fileName As String) As String
        Return Nothing
    End Function

    Public Function gcAutoSave(ByVal fileName As String) As String
        Return Nothing
    End Function

    Public Function gcLockFile() As String
        Return Nothing
    End Function

    Public Function gcLoading() As String
        Return Nothing
    End Function

    Public Function gcFolderDefaults() As String
        Return Nothing
    End Function

    Public Function gcFolderIcons() As String
        Return Nothing
    End Function

    Public Function AcadToRGB(ByVal CadColor As Integer) As Long
        Return 0
    End Function

#End Region

End Module
