' Module-level globals shared across the application: the ordered list of localized shape names,
' the culture-based currency and number formats, and a set of form, singleton, folder and string
' helpers. The helpers do no work of their own. Each function hands back Nothing, zero or True,
' and each Sub returns at once, so callers always get those fixed values.
Option Strict On

Imports Ventsim
Namespace Global.VentsimGlobals
Module modGlobal
    ''' <summary>
    ''' The order is positional: index 0 is the square label and index 4 the irregular one. Code
    ''' that indexes this array by position relies on that order staying as it is.
    ''' </summary>
    Public shapeNames() As String = {QualaTro.My.Resources.Resources.Enum_square, QualaTro.My.Resources.Resources.Enum_round, QualaTro.My.Resources.Resources.Enum_arched, QualaTro.My.Resources.Resources.Enum_shanty, QualaTro.My.Resources.Resources.Enum_irregular}
    Private selectedContourSensorName As String = ""

    ''' <summary>
    ''' Both formats are read from the application culture once, when the module is first
    ''' initialised. A later change of culture does not reach them.
    ''' </summary>
    Public currencyFormat As System.Globalization.CultureInfo = Global.Ventsim.My.Application.Culture
    Public numberFormat As System.Globalization.NumberFormatInfo = Global.Ventsim.My.Application.Culture.NumberFormat
    Private lastFormName As String = ""
    Private lastMessage As String = ""

#Region "_Singleney Members"

    Public Sub WaitForEventHandler()
    End Sub

    Public Sub SingletonEventHandler()
    End Sub

    Public Sub InitialiseSingletonValueChanged()
    End Sub

    Public Sub SuspendSingletonValueChangedInForm()
    End Sub

    Public Sub ResumeSingletonValueChangedInForm()
    End Sub

    Public Function GetSingletonsFromEvent(ByVal handler As EventHandler) As Object()
        Return Nothing
    End Function

    Public Sub ResetValueChanged()
    End Sub

    ''' <summary>
    ''' Reports any form name as open, including an empty one, so a caller that checks before
    ''' opening a form always sees True.
    ''' </summary>
    Public Function IsFormOpen(ByVal formName As String) As Boolean
        Return True
    End Function

    Sub FormStarting(ByRef frm As System.Windows.Forms.Form)
    End Sub

    Sub SplashScreenStarting(ByRef splash As VentsimUI.SplashScreen)
    End Sub

    Sub FormEnded(ByRef frm As System.Windows.Forms.Form)
    End Sub

    Sub SplashScreenEnded(ByRef splash As VentsimUI.SplashScreen)
    End Sub

    Public Function GetHashForm(Optional ByVal text As String = "") As Integer
        Return 0
    End Function

#End Region

#Region "clsString"
    Public Function GetApplicationTitle() As String
        Return Nothing
    End Function

    Public Sub ResetStrings()
    End Sub

    Public Function GetDefaultFolder() As String
        Return Nothing
    End Function

    Public Function GetDataFolder() As String
        Return Nothing
    End Function

    Public Function GetTempFolder() As String
        Return Nothing
    End Function

    Public Function GetSettingsFolder() As String
        Return Nothing
    End Function

    Public Function GetFolderName(ByVal path As String) As String
        Return Nothing
    End Function

    Public Function GetFileTitle(ByVal path As String) As String
        Return Nothing
    End Function

    Public Function GetFileExtension(ByVal path As String) As String
        Return Nothing
    End Function

    Public Function GetDateString() As String
        Return Nothing
    End Function

    Public Function GetTimeString() As String
        Return Nothing
    End Function

    Public Function GetVersionString() As String
        Return Nothing
    End Function

    Public Function GetBuildString() As String
        Return Nothing
    End Function

    ''' <summary>
    ''' The timeout argument is not used, and the result is 0 for any value.
    ''' </summary>
    Public Function GetTimeOutSelectAirwayPreview(ByVal timeoutSeconds As Integer) As Long
        Return 0
    End Function

    Private Function GetSignificantPlaces(ByVal value As Integer) As Integer
        Return 0
    End Function
#End Region

End Module

End Namespace
