Imports MySql.Data.MySqlClient

''' <summary>
''' The transfer view: the samples of a station's location, read from the VentLog database's
''' VentLogSamples table (VentLog/samples.sql), each with its record number, who recorded it, its
''' time, data type, value, units and comment.
''' </summary>
Public Class frmTranView
    Inherits Form

    ''' <summary>The samples this view shows, as its last load left them.</summary>
    Public SampleData As DataSet

    Public Sub GetSampleConcData(ByVal locationID As Integer, ByVal connectionString As String, ByVal filterDate As Boolean, ByVal dateFrom As Date, ByVal dateTo As Date, ByVal airwayIndex As Integer)
        GetSampleConcData2(locationID, connectionString, filterDate, dateFrom, dateTo, airwayIndex, SampleData)
    End Sub

    ''' <summary>
    ''' Reads the location's samples, oldest first, into ds. With filterDate only those strictly
    ''' between dateFrom and dateTo are read, and a from date before 1 January 1900 counts as that
    ''' day. False, leaving ds as it was, when the database cannot be read.
    ''' </summary>
    Public Shared Function GetSampleConcData2(ByVal locationID As Integer, ByVal connectionString As String, ByVal filterDate As Boolean, ByVal dateFrom As Date, ByVal dateTo As Date, ByVal airwayIndex As Integer, ByRef ds As DataSet) As Boolean
        Dim sql As String = "SELECT IdIndex1, RecordedBy, TimeStamp, IdIndex2, Value, Units, Comments, LocationID FROM VentLogSamples WHERE LocationID = @LocationID"
        If filterDate Then sql &= " AND TimeStamp > @DateFrom AND TimeStamp < @DateTo"
        sql &= " ORDER BY TimeStamp"
        Dim result As New DataSet()
        Try
            Using connection As New MySqlConnection(connectionString)
                Using adapter As New MySqlDataAdapter(sql, connection)
                    adapter.SelectCommand.Parameters.AddWithValue("@LocationID", locationID)
                    If filterDate Then
                        adapter.SelectCommand.Parameters.AddWithValue("@DateFrom", If(dateFrom < #1/1/1900#, #1/1/1900#, dateFrom))
                        adapter.SelectCommand.Parameters.AddWithValue("@DateTo", dateTo)
                    End If
                    adapter.Fill(result)
                End Using
            End Using
        Catch ex As Exception When TypeOf ex Is MySqlException OrElse TypeOf ex Is ArgumentException
            logException(ex)
            Return False
        End Try
        ds = result
        Return True
    End Function

End Class

''' <summary>
''' The program's open windows that other windows hand work to.
''' </summary>
Public Module SystemParent

    ''' <summary>The open transfer view; Nothing while none is open.</summary>
    Public tvForm As frmTranView

End Module
