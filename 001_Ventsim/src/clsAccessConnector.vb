''' <summary>
''' Stands in for the MSAccess connector: an Access database (OleDb with the Jet/ACE provider) cannot be
''' opened where the program runs without that provider, so this connector lists no tables and its
''' connection test always reports that no table could be opened.
''' </summary>
Public Class clsAccessConnector
    Inherits clsDataConnector

    Public Sub New()
        MyBase.New(New LiveViewDataConnector)
    End Sub

    ''' <summary>
    ''' Always 1 (no table): the database is never opened.
    ''' </summary>
    Public Overrides Function TestConnection() As Integer
        Return 1
    End Function

End Class
