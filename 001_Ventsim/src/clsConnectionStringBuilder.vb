''' <summary>
''' Shared helpers that map a Provider value, a data source and optional catalog, user name and
''' password to connection or provider strings.
''' </summary>
Public Class clsConnectionStringBuilder
    Public Shared Function BuildConString(ProviderVal As Provider, DataSource As String, Optional InitialCatalog As String = "", Optional UsernameVal As String = "", Optional PasswordVal As String = "") As String

    End Function
    Public Shared Function ReturnProviderString(ProviderVal As Provider) As String

    End Function

    Public Enum Provider
        SQL
        Access2010
        Access2007
        Access2003
        Oracle
        MySQL
    End Enum
End Class
