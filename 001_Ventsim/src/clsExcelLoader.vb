' Wraps access to tabular files in one class. NPOI workbook and sheet fields serve Excel files,
' and a stream, a reader, a writer, a line array and a delimiter field serve delimited text.
' GetTables opens a workbook file with NPOI's WorkbookFactory, keeps the parsed workbook in
' excelFile and returns the name of each sheet by index.
Imports System.IO

Public Class clsExcelLoader
    Public excelFile As NPOI.SS.UserModel.IWorkbook
    Public worksheet As NPOI.SS.UserModel.ISheet
    Private str As Stream 'file stream
    Private srfile As StreamReader
    Private swfile As StreamWriter
    Public fileType As typeFile
    Private lines() As String 'csv returns string lines
    Private csvDelimeter As String = ""

    Public Function MaxRows() As Integer
        Return 0
    End Function

    'path and writefile declare if link is a file path of a Microsoft Excel table
    Public Sub OpenExcel(path As String, writeFile As Integer, Optional worksheetName_OR_delimeter As String = Nothing)

    End Sub

    Private Sub ReadCsvFile(path As String)

    End Sub

    Public Function IsExcel() As Boolean
        Return True
    End Function

    Public Function GetWorkSheet() As Integer
        Return 0
    End Function

    Public Function CreateWorkSheet(newFile As Boolean, worksheetName As String) As Boolean
        Return True
    End Function

    Public Function Readline(row As Integer) As String()
        Return Nothing
    End Function

    Public Function WriteLine(row As Integer, writeString() As String, Optional writeToFile As Boolean = False, Optional safeWrite As Boolean = False) As Boolean
        Return True
    End Function

    Public Sub close()

    End Sub

    ''' <summary>
    ''' The sheet names of the .xls or .xlsx workbook at path, in workbook order.
    ''' </summary>
    Public Function GetTables(ByVal path As String) As String()
        ' The Using block disposes the file stream when the block exits, even if Create throws.
        ' File.OpenRead throws if the path does not exist.
        Using fs = File.OpenRead(path)
            ' WorkbookFactory.Create detects the format from the file content, so it accepts both
            ' .xls and .xlsx. The new workbook replaces whatever excelFile held before.
            excelFile = NPOI.SS.UserModel.WorkbookFactory.Create(fs)
        End Using
        ' For a workbook with 3 sheets, Range(0, 3) yields 0, 1 and 2, and each index is mapped to
        ' its sheet name. A workbook with no sheets gives an empty array.
        Return Enumerable.Range(0, excelFile.NumberOfSheets).Select(Function(i) excelFile.GetSheetName(i)).ToArray()
    End Function

    Public Function ConvertCSV2EXCEL(pathCSV As String, pathXLS As String, delimiter As String) As Boolean
        Return True
    End Function

    Public Function ConvertEXCEL2CSV(pathCSV As String, pathXLS As String, delimiter As String) As Boolean
        Return True
    End Function

    Public Function DataTableToFile(ByVal path As String, tlb As DataTable, ByVal hasHeader As Boolean, Optional workSheetName As String = Nothing) As Boolean
        Return True
    End Function

    Public Function GetDataTable(ByVal path As String, Optional hasHeader As Boolean = True) As DataTable
        Return Nothing
    End Function

End Class
