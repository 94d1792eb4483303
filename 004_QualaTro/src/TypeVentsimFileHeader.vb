' Holds a saved file's metadata: its name, format versions, date, memo, comment, license fields,
' site and product flags.
Imports System.Runtime.CompilerServices

Public Class TypeVentsimFileHeader
    Public Property fileName As String
    Public Property fileVersionCompatibility As Single  'file format version - control saveload compatibility
    Public Property fileVersion As Single
    Public Property fileDate As Date
    Public Property fileMemo As TypeStringFileSafe
    Public Property fileComment As TypeStringFileSafe
    Public Property currentFileVersion As String
    Public Property licenseNumber As Integer
    Public Property licenseSecurityCode As String
    Public Property SkipLicCheck As Boolean

    Public Property site As String
    Public Property desWikUnits As Integer
    Public Property isDeswik As Boolean
    Public Property isRPM As Boolean

    Private Property reservedValue As Integer

    ''' <summary>
    ''' CInt parses the text with the current culture and rounds halves to even, so "12.5" gives 12;
    ''' text that is not numeric throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property currentFileVersionInteger As Integer
        Get
            Return CInt(currentFileVersion)
        End Get
    End Property

End Class
