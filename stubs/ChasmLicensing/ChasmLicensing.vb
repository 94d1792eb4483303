' Stand-in for the ChasmLicensing assembly: the licence state, mail and download types this program
' names. It stands for a licence server that always refuses: the licence it reports is the
' unregistered demonstration one, and nothing here can make it otherwise.
Namespace ChasmLicensing

    ''' <summary>The licence the server reported. The stand-in's server refuses, so this is always the demonstration licence.</summary>
    Public NotInheritable Class LicenseResult
        Public ReadOnly Property DemoMode As Boolean
        Public ReadOnly Property Lease As Boolean
        Public ReadOnly Property ExpiresOn As String
        Public ReadOnly Property Type As String
        Public ReadOnly Property LicNumber As Integer
        Public ReadOnly Property Name As String

        Friend Sub New()
            _DemoMode = True
            _Lease = False
            _ExpiresOn = ""
            _Type = "Unlicensed"
            _LicNumber = 0
            _Name = ""
        End Sub
    End Class

    Public Module LicenseState
        Private ReadOnly refused As New LicenseResult()

        ''' <summary>The current licence: always the refused (demonstration) one.</summary>
        Public ReadOnly Property LicenseRes As LicenseResult
            Get
                Return refused
            End Get
        End Property
    End Module

    ''' <summary>Carried by a licence status change.</summary>
    Public Class CustomEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>One mail message from the licence server.</summary>
    Public Class TypeMailMessages
        Public MailID As Integer
    End Class

    ''' <summary>A download from the maker's server. The stand-in reaches no server; it only keeps the cancel request.</summary>
    Public Class HttpClientDownloaderWithProgress
        Implements IDisposable

        Public Property CancelDownload As Boolean

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
