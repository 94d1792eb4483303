Namespace Global.SyraVio

    ''' <summary>
    ''' The network the program runs on, as the globals hold it (appDeclareCommonVariables.networkInfo);
    ''' nothing reads its members yet.
    ''' </summary>
    Public Class NetworkInformation
    End Class

End Namespace
