''' <summary>
''' All members are Shared and the class has no fields, so no state is kept between calls.
''' </summary>
Public Class LicenseProxy
    ''' <summary>
    ''' The licences the service holds for licenseCode; empty when the service refuses the request.
    ''' </summary>
    Public Shared Function GetLicenseInformation(ByVal licenseCode As String) As List(Of LicenseService.License)
        Using service As LicenseService.Licensing = CreateService()
            Dim response As LicenseService.LicenseResponse = service.GetLicenseInformation(New LicenseService.LicenseRequest With {.LicenseCode = licenseCode})
            If response Is Nothing OrElse Not response.Success OrElse response.Items Is Nothing Then
                Return New List(Of LicenseService.License)
            End If
            Return response.Items.ToList()
        End Using
    End Function

    ''' <summary>
    ''' Nullable lets callers pass Nothing in place of an identifier.
    ''' </summary>
    Public Shared Sub RemoveLicenseInformation(ByVal licenseIdentifier As Nullable(Of Guid))
        Using service As LicenseService.Licensing = CreateService()
            service.RemoveLicenseInformation(New LicenseService.LicenseRequest With {.Identifier = licenseIdentifier})
        End Using
    End Sub

    Public Shared Sub UpdateLicenseInformation(ByVal itemsToUpdate As List(Of LicenseService.License))
        Using service As LicenseService.Licensing = CreateService()
            service.UpdateLicenseInformation(New LicenseService.LicenseRequest With {.Items = itemsToUpdate.ToArray()})
        End Using
    End Sub

    ''' <summary>
    ''' A client for the licence service at the address its LicenseServiceUrl setting names.
    ''' </summary>
    Public Shared Function CreateService() As LicenseService.Licensing
        Return New LicenseService.Licensing()
    End Function
End Class
