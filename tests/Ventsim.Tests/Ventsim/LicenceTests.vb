Imports Xunit

Namespace Ventsim

    ''' <summary>
    ''' Tests in the "MainWindow" collection run one at a time under xUnit. That matters here
    ''' because the status is a shared field and the form is the shared default instance.
    ''' </summary>
    <Collection("MainWindow")>
    Public Class LicenceTests

        ''' <summary>
        ''' Each row gives a status, then whether copy is enabled, whether connect is enabled and
        ''' whether the fan view is shown. For example, EvaluationNOVENTVIEWFAN leaves copy and
        ''' connect on and only hides the fan view.
        ''' </summary>
        <Theory>
        <InlineData(LicenseStatuss.EvaluationExpired, True, False, True)>
        <InlineData(LicenseStatuss.EvaluationNOVENTGRID, False, True, True)>
        <InlineData(LicenseStatuss.EvaluationNOVENTVIEWFAN, True, True, False)>
        Public Sub LicenceMenusFollowTheStatus(status As LicenseStatuss, copyEnabled As Boolean, connectEnabled As Boolean, fanShown As Boolean)
            Using form As frmMainForm = Global.Ventsim.My.MyProject.Forms.frmMainForm
                ' licenseMenusApply reads this shared status, so it must be set before the call.
                clsStartup.sLicenseStatus = status
                form.licenseMenusApply()
                Assert.Equal(copyEnabled, form.mnuEditCopy.Enabled)
                Assert.Equal(connectEnabled, form.mnuToolBar_Connect.Enabled)
                Assert.Equal(fanShown, form.mnuViewFan.Available)
                ' The stress adjustment item is expected to appear exactly when connect is
                ' enabled.
                Assert.Equal(connectEnabled, form.mnuInSituStressAdjust.Available)
                ' The import wizard stays hidden under all three statuses.
                Assert.False(form.mnuFileImportWizard.Available)
            End Using
        End Sub

        ''' <summary>
        ''' Default credentials, switched on for the licence service on this machine, are dropped
        ''' when the address moves off localhost or below port 1024.
        ''' </summary>
        <Theory>
        <InlineData("http://LocalHost:8080/Licensing.asmx", True)>
        <InlineData("http://localhost:80/Licensing.asmx", False)>
        <InlineData("http://vendor.example:8080/Licensing.asmx", False)>
        Public Sub LicensingKeepsDefaultCredentialsOnlyOnLocalhost(url As String, kept As Boolean)
            Using service As New LicenseService.Licensing()
                ' A new proxy starts with default credentials on, and only the Url assignment is
                ' expected to drop them. The first row shows that the host check ignores case, and
                ' the second shows that port 80 drops them even on localhost.
                Assert.True(service.UseDefaultCredentials)
                service.Url = url
                Assert.Equal(kept, service.UseDefaultCredentials)
            End Using
        End Sub

        ''' <summary>
        ''' The licence service on this machine answers the request with a refusal: no licences.
        ''' </summary>
        <Fact>
        Public Sub LicenseProxyGetsNoLicencesFromARefusingLocalService()
            Using listener As New Net.HttpListener()
                ' HttpListener needs the trailing slash, and the test expects the proxy to send
                ' its request to this local address.
                listener.Prefixes.Add("http://localhost:8731/")
                listener.Start()
                ' GetContext blocks until a request arrives, so the fake service runs on a task
                ' while the test thread makes the call.
                Dim answer = Threading.Tasks.Task.Run(
                    Function()
                        Dim context = listener.GetContext()
                        ' The reply carries Success false, which the proxy is expected to turn
                        ' into an empty result.
                        Dim body = Text.Encoding.UTF8.GetBytes(
                            "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
                            "<GetLicenseInformationResponse xmlns=""http://vendor.example/licensing/""><GetLicenseInformationResult><Success>false</Success>" &
                            "</GetLicenseInformationResult></GetLicenseInformationResponse></soap:Body></soap:Envelope>")
                        context.Response.ContentType = "text/xml; charset=utf-8"
                        context.Response.OutputStream.Write(body, 0, body.Length)
                        context.Response.Close()
                        Return context.Request.Headers("SOAPAction")
                    End Function)
                Assert.Empty(LicenseProxy.GetLicenseInformation("ABC-123"))
                ' Result waits for the task to finish. The SOAPAction header, quoted as SOAP 1.1
                ' sends it, shows which operation was called.
                Assert.Equal("""http://vendor.example/licensing/GetLicenseInformation""", answer.Result)
            End Using
        End Sub

    End Class

End Namespace
