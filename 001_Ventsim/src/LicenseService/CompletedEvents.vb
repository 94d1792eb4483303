Namespace LicenseService

    ''' <summary>
    ''' The handlers of the Licensing client's asynchronous completion events.
    ''' </summary>
    Public Delegate Sub GetLicenseInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenseInformationCompletedEventArgs)

    ''' <summary>
    ''' Handlers of the Remove call's completion take the sender and its completion arguments, as
    ''' the Get handler above does.
    ''' </summary>
    Public Delegate Sub RemoveLicenseInformationCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveLicenseInformationCompletedEventArgs)

    ''' <summary>
    ''' The same shape, for the Update call's completion.
    ''' </summary>
    Public Delegate Sub UpdateLicenseInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLicenseInformationCompletedEventArgs)

    Partial Public Class GetLicenseInformationCompletedEventArgs
        ''' <summary>
        ''' Friend, so only code in this assembly builds these arguments, from the call's raw
        ''' results, its error, its cancellation flag and the caller's state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New must come first in a Visual Basic constructor, so the results are stored
            ' only after it.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the results array as passed, for this class's members to read.
            Me.results = results
        End Sub
    End Class

    Partial Public Class RemoveLicenseInformationCompletedEventArgs
        ''' <summary>
        ''' Built the same way as the Get arguments, for the Remove call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class

    Partial Public Class UpdateLicenseInformationCompletedEventArgs
        ''' <summary>
        ''' Likewise for the Update call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class

End Namespace
