' Stand-in for the ZalnorexLicensing assembly: the licence key check. It stands for a licence
' server that always refuses: every key is answered as not licensed, with no licensed modules.
' No key is made here, and no result that passes can be made outside this assembly.
Namespace ZalnorexLicensing

    ''' <summary>The server's answer to a licence key check.</summary>
    Public NotInheritable Class LicenseCheckResult
        Private Shared ReadOnly noModules As IReadOnlyList(Of String) = New List(Of String)().AsReadOnly()

        ''' <summary>Always False: the server refuses every key.</summary>
        Public ReadOnly Property IsLicensed As Boolean
        ''' <summary>The modules the key opens: always none.</summary>
        Public ReadOnly Property LicencedModules As IReadOnlyList(Of String)
        Public ReadOnly Property Message As String

        Friend Sub New(message As String)
            _IsLicensed = False
            _LicencedModules = noModules
            _Message = message
        End Sub
    End Class

    ''' <summary>The licence server.</summary>
    Public NotInheritable Class LicenseServer
        Private Sub New()
        End Sub

        ''' <summary>Checks a licence key. The answer is always a refusal, whatever the key.</summary>
        Public Shared Function CheckLicenseKey(key As String) As LicenseCheckResult
            If String.IsNullOrWhiteSpace(key) Then
                Return New LicenseCheckResult("No licence key.")
            End If
            Return New LicenseCheckResult("The licence server refused the key.")
        End Function
    End Class

End Namespace
