Imports MySql.Data.MySqlClient
Imports Xunit
Imports VentsimUI

Namespace Vms
    ''' <summary>The VentLog station forms and the readings chart (VentLog database on this machine).</summary>
    Public Class VentLogTests

        Private Const ConnectionString As String = "server=localhost;port=3306;user=root;password=;database=VentLog"

        ' The graph's readings: location 41 between the dates, oldest first; a reading outside
        ' them or of another location is left out. (Mono's chart control is not implemented, so
        ' the chart itself cannot be made here.)
        <Fact>
        Public Sub GraphReadsTheStationsReadingsBetweenTheDates()
            Using conn As New MySqlConnection(ConnectionString)
                conn.Open()
                Using cmd As New MySqlCommand("DELETE FROM VentLogData WHERE LocationID IN (41, 42)", conn)
                    cmd.ExecuteNonQuery()
                End Using
                For Each r In {(41, New Date(2024, 3, 2), "Velocity", 3.0), (41, New Date(2024, 3, 1), "Velocity", 2.5),
                               (41, New Date(2019, 1, 1), "Velocity", 9.0), (42, New Date(2024, 3, 1), "Velocity", 7.0)}
                    Using cmd As New MySqlCommand("INSERT INTO VentLogData (LocationID, RecordTime, RecordType, Value) VALUES (@p0, @p1, @p2, @p3)", conn)
                        cmd.Parameters.AddWithValue("@p0", r.Item1)
                        cmd.Parameters.AddWithValue("@p1", r.Item2)
                        cmd.Parameters.AddWithValue("@p2", r.Item3)
                        cmd.Parameters.AddWithValue("@p3", r.Item4)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
            Dim rows = GetDataSet(41, New Date(2024, 1, 1), New Date(2025, 1, 1), ConnectionString).Tables(0).Rows
            Assert.Equal({2.5, 3.0}, rows.Cast(Of DataRow).Select(Function(r) CDbl(r("Value"))))
        End Sub

        ' Editing a station fills the boxes from its row; a new station starts empty; OK closes.
        <Fact>
        Public Sub NewStationFormFillsAnExistingStation()
            Dim stations As New DataSet()
            Dim t = stations.Tables.Add("Stations")
            For Each c In {"StationName", "Description", "Location", "StationGroup", "Level", "Stope", "Grid", "Drive", "RecordedBy"}
                t.Columns.Add(c)
            Next
            t.Columns.Add("StationID", GetType(Integer))
            t.Columns.Add("Temporary", GetType(Boolean))
            t.Rows.Add("VL-7", "Return drive", "120", "North", "L400", "S1", "G2", "D3", "JB", 7, True)

            Using f As New frmNewVentlogStation("", 3, stations, True, 7)
                Assert.Equal({"VL-7", "Return drive", "L400", "JB"}, {f.NewStationName.Text, f.NewDescription.Text, f.NewLevel.Text, f.RecordedByCombo.Text})
                Assert.True(f.TempVal.Checked)
                f.Show()
                f.cmdOK.PerformClick()
                Assert.False(f.Visible)
            End Using
            Using f As New frmNewVentlogStation("", 3, stations)
                Assert.Equal("", f.NewStationName.Text)
            End Using
            Using f As New frmVentLogMoveStation("", 3)
                f.Show()
            End Using
        End Sub

    End Class
End Namespace
