' Both functions take SQL text and a connection string but use neither: the read returns Nothing
' and the write returns True.
Imports System.Data.OleDb
Imports System.Data.Odbc
Public Class clsVLDataTransfers

    Public Function SQLDataRead(SQLVal As String, _
                                    ConnectionString As String, _
                                    TableName As String) As DataTable
        Return Nothing

    End Function

    Public Function SQLDataWrite(SQLVal As String, _
                                     ConnectionString As String) As Boolean
        Return True

    End Function
End Class
