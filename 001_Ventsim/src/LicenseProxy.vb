''' <summary>
''' All members are Shared and the class has no fields, so no state is kept between calls.
''' </summary>
Public Class LicenseProxy
    Public Shared Function GetLicenseInformation(ByVal licenseCode As String) As List(Of LicenseService.License)
        Return Nothing
    End Function

    ''' <summary>
    ''' Nullable lets callers pass Nothing in place of an identifier.
    ''' </summary>
    Public Shared Sub RemoveLicenseInformation(ByVal licenseIdentifier As Nullable(Of Guid))
    End Sub

    Public Shared Sub UpdateLicenseInformation(ByVal itemsToUpdate As List(Of LicenseService.License))
    End Sub

    Public Shared Function CreateService() As LicenseService.Licensing
        Return Nothing
    End Function
End Class
