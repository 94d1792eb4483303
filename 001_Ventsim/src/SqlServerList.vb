' Declares P/Invoke bindings to the ODBC driver manager in odbc32.dll for allocating and freeing
' handles, setting environment attributes and browsing connections, alongside a shared Servers
' function that returns a string array.
Imports System.Runtime.InteropServices
Imports System.Text

Public Class SqlServerList
    <DllImport("odbc32.dll", EntryPoint:="SQLAllocHandle")>
    Private Shared Function SQLAllocHandle(handleType As Short, inputHandle As IntPtr, ByRef outputHandle As IntPtr) As Short
    End Function

    <DllImport("odbc32.dll", EntryPoint:="SQLSetEnvAttr")>
    Private Shared Function SQLSetEnvAttr(environmentHandle As IntPtr, attribute As Integer, valuePtr As IntPtr, stringLength As Integer) As Short
    End Function

    ''' <summary>
    ''' With CharSet.Ansi the StringBuilder arguments travel as ANSI buffers; bufferLength gives the
    ''' capacity of outConnectionString, and outStringLength receives the length the driver manager
    ''' reports.
    ''' </summary>
    <DllImport("odbc32.dll", EntryPoint:="SQLBrowseConnect", CharSet:=CharSet.Ansi)>
    Private Shared Function SQLBrowseConnect(connectionHandle As IntPtr, inConnectionString As StringBuilder, inStringLength As Short, outConnectionString As StringBuilder, bufferLength As Short, ByRef outStringLength As Short) As Short
    End Function

    <DllImport("odbc32.dll", EntryPoint:="SQLFreeHandle")>
    Private Shared Function SQLFreeHandle(handleType As Short, handle As IntPtr) As Short
    End Function

    Public Shared Function Servers() As String()

    End Function
End Class
