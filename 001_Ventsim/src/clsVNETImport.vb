' Module with functions that read a named column from one DataSet table row and import a file,
' reporting the import result as a Boolean.
Imports System

Module clsVNETImport
    Public Function GetVNETData(ByRef dataSet As DataSet, tableName As String, row As Integer, columnName As String) As String

    End Function
    Public Function VNETPCImporter(fileName As String) As Boolean

    End Function
End Module
