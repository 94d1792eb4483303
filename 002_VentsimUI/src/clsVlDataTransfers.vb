' Offers a SQL read call that returns Nothing and a write call that returns True, and neither call
' uses its arguments.
Imports System.Data.OleDb


Imports System.Data.SqlClient
Imports VentsimObjects
Imports NLog

Public Class ClsVlDataTransfers

    Private Shared Log As Logger = LogManager.GetCurrentClassLogger()

    Public Function SqlDataRead(sqlVal As String, connectionString As String, tableName As String) As DataTable
        Return Nothing
    End Function


    Public Function SqlDataWrite(sqlVal As String, connectionString As String) As Boolean
        Return True
    End Function

End Class
