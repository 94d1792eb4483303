' Client proxy for a SOAP licensing service with three operations: get, remove and update license
' information. Each operation has a blocking form and an event-based asynchronous form. Blocking
' calls go through Invoke and cast the first result to LicenseResponse. Asynchronous calls go
' through InvokeAsync with a per-operation callback, which is created on first use and raises the
' matching Completed event. The constructor sets the endpoint and turns on default credentials for
' a localhost endpoint. The shadowed Url and UseDefaultCredentials properties track whether that
' credential choice was made explicitly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LicenseService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4016"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="LicensingSoap", [Namespace]:="http://vendor.example/licensing/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LicenseRequestResponseBase))>  _
    Public Class Licensing
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for asynchronous GetLicenseInformation, created on the first
        ''' asynchronous call and reused afterwards; the Remove and Update fields below follow the
        ''' same pattern.
        ''' </summary>
        Private GetLicenseInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveLicenseInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateLicenseInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local
        ''' endpoint; true once a caller assigns UseDefaultCredentials or the constructor sees a
        ''' non-local URL.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter; the URL comes from GetSettingString, given the
            ' setting name and a localhost address as its second argument.
            Me.Url = GetSettingString("LicenseServiceUrl", "http://localhost:8731/Licensing.asmx")
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed setter marks the value explicit, so the next line resets the flag
                ' to record that the choice was automatic.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With a non-local endpoint, later Url changes never alter the credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three hold: the old URL is local,
                ' the credentials were not set explicitly, and the new URL is not local. For
                ' example, moving from localhost:8731 to a remote host drops the automatic
                ' setting, while a caller-assigned value survives.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays false.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even False, counts as explicit and stops later Url changes from
                ' overriding it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetLicenseInformationCompleted As GetLicenseInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event RemoveLicenseInformationCompleted As RemoveLicenseInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateLicenseInformationCompleted As UpdateLicenseInformationCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/licensing/GetLicenseInformation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, RequestNamespace:="http://vendor.example/licensing/", ResponseNamespace:="http://vendor.example/licensing/", ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenseInformation(ByVal request As LicenseRequest) As LicenseResponse
            ' Blocks until the SOAP reply arrives; results(0) holds the deserialized return value,
            ' and exceptions from Invoke reach the caller.
            Dim results() As Object = Me.Invoke("GetLicenseInformation", New Object() {request})
            Return CType(results(0),LicenseResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLicenseInformationAsync(ByVal request As LicenseRequest)
            ' Passes Nothing as user state, so this call cannot be told apart from other stateless
            ' calls in CancelAsync or in event handlers.
            Me.GetLicenseInformationAsync(request, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLicenseInformationAsync(ByVal request As LicenseRequest, ByVal userState As Object)
            ' Creating the delegate lazily means every asynchronous GetLicenseInformation call
            ' shares one callback instance.
            If (Me.GetLicenseInformationOperationCompleted Is Nothing) Then
                Me.GetLicenseInformationOperationCompleted = AddressOf Me.OnGetLicenseInformationOperationCompleted
            End If
            ' Returns at once; userState is handed back in the completion event and is the key
            ' CancelAsync uses to find this call.
            Me.InvokeAsync("GetLicenseInformation", New Object() {request}, Me.GetLicenseInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLicenseInformationOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Repackages the generic completion data, including any error or cancellation, into
            ' the operation-specific event arguments before raising the event.
            RaiseEvent GetLicenseInformationCompleted(Me, New GetLicenseInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/licensing/RemoveLicenseInformation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, RequestNamespace:="http://vendor.example/licensing/", ResponseNamespace:="http://vendor.example/licensing/", ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveLicenseInformation(ByVal request As LicenseRequest) As LicenseResponse
            ' Same blocking pattern as GetLicenseInformation, against the RemoveLicenseInformation
            ' SOAP action.
            Dim results() As Object = Me.Invoke("RemoveLicenseInformation", New Object() {request})
            Return CType(results(0),LicenseResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveLicenseInformationAsync(ByVal request As LicenseRequest)
            Me.RemoveLicenseInformationAsync(request, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveLicenseInformationAsync(ByVal request As LicenseRequest, ByVal userState As Object)
            If (Me.RemoveLicenseInformationOperationCompleted Is Nothing) Then
                Me.RemoveLicenseInformationOperationCompleted = AddressOf Me.OnRemoveLicenseInformationOperationCompleted
            End If
            ' Completion arrives in OnRemoveLicenseInformationOperationCompleted with the same
            ' userState.
            Me.InvokeAsync("RemoveLicenseInformation", New Object() {request}, Me.RemoveLicenseInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveLicenseInformationOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises RemoveLicenseInformationCompleted with results, error, cancellation flag and
            ' user state carried over.
            RaiseEvent RemoveLicenseInformationCompleted(Me, New RemoveLicenseInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/licensing/UpdateLicenseInformation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, RequestNamespace:="http://vendor.example/licensing/", ResponseNamespace:="http://vendor.example/licensing/", ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateLicenseInformation(ByVal request As LicenseRequest) As LicenseResponse
            ' Same blocking pattern, against the UpdateLicenseInformation SOAP action; the cast
            ' expects a LicenseResponse in the first result slot.
            Dim results() As Object = Me.Invoke("UpdateLicenseInformation", New Object() {request})
            Return CType(results(0),LicenseResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateLicenseInformationAsync(ByVal request As LicenseRequest)
            Me.UpdateLicenseInformationAsync(request, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateLicenseInformationAsync(ByVal request As LicenseRequest, ByVal userState As Object)
            If (Me.UpdateLicenseInformationOperationCompleted Is Nothing) Then
                Me.UpdateLicenseInformationOperationCompleted = AddressOf Me.OnUpdateLicenseInformationOperationCompleted
            End If
            ' Completion arrives in OnUpdateLicenseInformationOperationCompleted with the same
            ' userState.
            Me.InvokeAsync("UpdateLicenseInformation", New Object() {request}, Me.UpdateLicenseInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateLicenseInformationOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateLicenseInformationCompleted(Me, New UpdateLicenseInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending asynchronous call that was started with this userState by
            ' handing it to the base client.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null or empty URL is treated as non-local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Constructing a Uri throws on a string that is not an absolute URI, so a malformed
            ' setting fails here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
