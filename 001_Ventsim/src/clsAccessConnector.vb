''' <summary>
''' The connector frmSourceAccess creates: it reads the sheets of an Excel workbook (.xls, .xlsx) through
''' clsExcelLoader. An Access database (.accdb) needs the Jet/ACE provider, which Mono lacks; it does not
''' open as a workbook, so it lists no tables and the connection test reports that no table could be opened.
''' </summary>
Public Class clsAccessConnector
    Inherits clsDataConnector

    Public Sub New()
        MyBase.New(New LiveViewDataConnector)
    End Sub

    ''' <summary>
    ''' The sheet names of the workbook at MSAccessFilePath; Nothing when it cannot be opened as a workbook.
    ''' </summary>
    Public Overrides ReadOnly Property MSAccessTables As ArrayList
        Get
            Try
                Return New ArrayList(New clsExcelLoader().GetTables(MSAccessFilePath))
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' 0 when the workbook opens and MSAccessTable is one of its sheets, 1 (no table) otherwise.
    ''' </summary>
    Public Overrides Function TestConnection() As Integer
        Dim tables As ArrayList = MSAccessTables
        If tables Is Nothing OrElse Not tables.Contains(MSAccessTable) Then Return 1
        Return 0
    End Function

End Class
