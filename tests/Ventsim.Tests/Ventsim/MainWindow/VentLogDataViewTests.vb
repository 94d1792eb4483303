Imports MySql.Data.MySqlClient
Imports Xunit

Namespace Ventsim.MainWindow

    ''' <summary>The VentLog data view lists a station's samples, with or without the date filter (VentLog database on this machine).</summary>
    <Collection("MainWindow")>
    Public Class VentLogDataViewTests

        ''' <summary>
        ''' Both the setup below and the form under test use this string, so they read the same
        ''' table on a local MySQL server.
        ''' </summary>
        Private Const ConnectionString As String = "server=localhost;port=3306;user=root;password=;database=VentLog"

        ' The view opens with all of the location's samples in eight renamed columns; ticking the
        ' filter keeps only those strictly between the dates.
        <Fact>
        Public Sub DateFilterKeepsTheSamplesBetweenTheDates()
            Using conn As New MySqlConnection(ConnectionString)
                conn.Open()
                ' The shipped script runs on every test run, so it has to succeed when the table
                ' already exists.
                Using cmd As New MySqlCommand(SamplesSchema(), conn)
                    cmd.ExecuteNonQuery()
                End Using
                ' Only the test's two locations are cleared, so reruns start from the same rows
                ' without touching other data.
                Using cmd As New MySqlCommand("DELETE FROM VentLogSamples WHERE LocationID IN (51, 52)", conn)
                    cmd.ExecuteNonQuery()
                End Using
                ' Location 51 gets three samples and location 52 gets one, which the view for 51
                ' must never show.
                For Each r In {(51, New Date(2024, 3, 5), 3.0), (51, New Date(2024, 3, 1), 2.5), (51, New Date(2019, 1, 1), 9.0), (52, New Date(2024, 3, 1), 7.0)}
                    Using cmd As New MySqlCommand("INSERT INTO VentLogSamples (RecordedBy, TimeStamp, IdIndex2, Value, Units, Comments, LocationID) VALUES ('JB', @p1, 'Velocity', @p2, 'm/s', '', @p0)", conn)
                        cmd.Parameters.AddWithValue("@p0", r.Item1)
                        cmd.Parameters.AddWithValue("@p1", r.Item2)
                        cmd.Parameters.AddWithValue("@p2", r.Item3)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
            ' The rows are read without showing the form, so the form has already loaded its data
            ' once it is built.
            Using f As New frmVentLogDataView(51, "VL-51", ConnectionString, 0)
                Dim values = Function() f.VLDataGrid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CDbl(row.Cells("Value").Value)).ToArray()
                ' The sample for location 52 is left out, and the rows come in time order: oldest
                ' 9.0, then 2.5, then the latest 3.0.
                Assert.Equal({9.0, 2.5, 3.0}, values())
                Assert.Equal({"Record ID", "RecordedBy", "Date / Time", "Data Type", "Data Value", "Units", "Comment", "LocationID"},
                             f.VLDataGrid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray())
                f.DateFrom.Value = New Date(2024, 3, 1)
                f.DateTo.Value = New Date(2025, 1, 1)
                ' The dates are set before ticking the filter. The 2.5 sample falls exactly on
                ' DateFrom and is dropped, so only 3.0 remains.
                f.FilterDate.Checked = True
                Assert.Equal({3.0}, values())
            End Using
        End Sub

        ' The table's schema as shipped (VentLog/samples.sql), found above the test's folder.
        Private Shared Function SamplesSchema() As String
            Dim dir = New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            ' Walks up from the test binary's folder until it reaches a folder that holds the
            ' script's path.
            Do Until IO.File.Exists(IO.Path.Combine(dir.FullName, "001_Ventsim", "src", "VentLog", "samples.sql"))
                dir = dir.Parent
            Loop
            Return IO.File.ReadAllText(IO.Path.Combine(dir.FullName, "001_Ventsim", "src", "VentLog", "samples.sql"))
        End Function

    End Class

End Namespace
