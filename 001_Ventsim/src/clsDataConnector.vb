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
        Return Nothing
    End Function

    Public Function GetDataRaw() As DataTable

        Return Nothing

    End Function

    Public Function GetDataFiltered() As DataTable

        Return Nothing

    End Function

    Private Function GetCSVHeader(ByVal filename As String) As String

        Return Nothing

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
