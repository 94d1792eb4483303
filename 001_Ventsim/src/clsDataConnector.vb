Option Explicit On
Option Strict On

Imports QualaTro

''' <summary>
''' Reads spreadsheet, text and database sources described by a LiveViewDataConnector.
''' </summary>
Public Class clsDataConnector

    ''' <summary>
    ''' With this fallback, decoding invalid bytes throws a DecoderFallbackException instead of
    ''' silently substituting a replacement character. It keeps no state, so one shared instance
    ''' serves every connector.
    ''' </summary>
    Private Shared decoderFallback As New System.Text.DecoderExceptionFallback

    ' The source's own name, typed in the dialogs' Name box; it also names the table read.
    Public name As String = ""

    ' Text (script) source settings written by frmSourceText.
    Public scriptGrid As DataTable
    Public scriptTextFileName As String = ""
    Public scriptFirstRowHeading As Boolean = True
    Public scriptDateFormat As String = ""
    Private scriptEncoding As System.Text.Encoding = System.Text.Encoding.UTF8

    ' MSAccess source settings written by frmSourceAccess; "Empty" is the path of a source not yet chosen.
    Public MSAccessDatabaseName As String = ""
    Public MSAccessPassword As String = ""
    Public MSAccessTable As String = ""
    Public MSAccessFilePath As String = "Empty"
    Public MSAccessDateFormat As String = ""

    ''' <summary>
    ''' The tables of the MSAccess source; this connector opens no database, so it lists none.
    ''' </summary>
    Public Overridable ReadOnly Property MSAccessTables As ArrayList
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Sets the encoding the text file is read with, by its name; an empty name keeps the current one.
    ''' </summary>
    Public Sub SetStringEncoding(encodingName As String)
        If encodingName = "" Then Return
        scriptEncoding = System.Text.Encoding.GetEncoding(encodingName)
    End Sub

    ''' <summary>
    ''' Tests the text source. Return values as the source dialogs read them:
    '''   0 = the file was read and has a heading row of columns
    '''   1 = no table: the file is missing or holds no columns
    ''' </summary>
    Public Overridable Function TestConnection() As Integer
        If scriptTextFileName = "" OrElse Not System.IO.File.Exists(scriptTextFileName) Then Return 1
        If GetCSVHeader(scriptTextFileName) = "" Then Return 1
        Return 0
    End Function

    Sub New(ByRef connectionDetails As LiveViewDataConnector)

    End Sub

    Private Function bIsCurrentTable_CSV() As Boolean
        Return True
    End Function

    Public Function GetConnectionString() As String
        Return Nothing
    End Function

    Public Function getAccessConnectionString() As String
        Return Nothing
    End Function
    Public Function getExcelConnectionString() As String
        Return Nothing
    End Function

    Public Function getSqlSecurityString() As String

        Return Nothing

    End Function

    Public Function MapSchema() As Boolean
        Return True
    End Function

    Public Function BuildSQLFiltered(Optional multiColumn As Boolean = False) As String

        Return Nothing

    End Function

    Public Function BuildSQLALL() As String

        Return Nothing

    End Function

    Public Function GetSQLTablesAvailable(reportError As Boolean) As String()
        Return Nothing
    End Function

    Public Function GetSQLTableSchema(tableName As String) As String
        Return Nothing
    End Function

    Public Shared Function GetStandardTable() As DataTable

        Return Nothing

    End Function

    Public Function GetTextDataFiltered() As DataTable

        Return Nothing

    End Function

    ''' <summary>
    ''' dt is passed ByRef, so the method may replace the caller's table reference with a different
    ''' DataTable, not only change the existing one.
    ''' </summary>
    Public Sub ColumnTypeChange(ByRef dt As DataTable, ByVal columnName As String, ByVal typeData As Type)

    End Sub

    Public Function SetColumnNames(ByVal dt As DataTable, Optional ByVal useFriendlyNames As Boolean = False) As DataTable

        Return Nothing

    End Function

    Public Function Validate(encoding As System.Text.Encoding, ByRef bytes() As Byte) As Boolean
        Return True
    End Function

    Private Function FillCSV(ByVal filename As String) As DataTable
        Dim dt As New DataTable(name)
        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(filename, scriptEncoding)
            parser.SetDelimiters(",")
            Dim first As Boolean = True
            While Not parser.EndOfData
                Dim fields() As String = parser.ReadFields()
                If first Then
                    For i As Integer = 0 To fields.Length - 1
                        dt.Columns.Add(If(scriptFirstRowHeading, fields(i), "Column" & (i + 1).ToString), GetType(String))
                    Next
                    first = False
                    If scriptFirstRowHeading Then Continue While
                End If
                dt.Rows.Add(fields)
            End While
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Every row of the text source, as read from its file.
    ''' </summary>
    Public Function GetDataRaw() As DataTable

        Return FillCSV(scriptTextFileName)

    End Function

    Public Function GetDataFiltered() As DataTable

        Return Nothing

    End Function

    Private Function GetCSVHeader(ByVal filename As String) As String

        Using reader As New System.IO.StreamReader(filename, scriptEncoding)
            Dim header As String = reader.ReadLine()
            Return If(header, "")
        End Using

    End Function
    Public Function TestConnection(throwError As Boolean) As Boolean
        Return True
    End Function

    Public Function getDataSourceColumnNames(reportError As Boolean) As DataTable
        Return Nothing
    End Function

    Public Function GetColumnNamesExcel(ByVal filename As String) As DataTable
        Return Nothing
    End Function
    Public Function GetColumnNamesCSV(ByVal filename As String) As DataTable

        Return Nothing

    End Function

End Class
