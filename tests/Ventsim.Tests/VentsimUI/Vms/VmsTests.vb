Imports MySql.Data.MySqlClient
Imports Xunit
Imports VentsimUI

Namespace Vms
    ''' <summary>
    ''' frmVMS against the MariaDB server on this machine (schema from 002_VentsimUI/src/VMS/schema.sql).
    ''' The test makes its own model tables; with no server reachable it fails.
    ''' </summary>
    Public Class VmsTests

        ''' <summary>
        ''' Checks frmVMS against a local MySQL server in the selectionRegions database.
        ''' MakeModelTables rebuilds a model table and its _Events table from the VMSModel templates
        ''' and seeds them, one Exec call per statement. The first test points the current model
        ''' path at that table and puts two controls into the context, then drives the form through
        ''' regions, resistances, the filtered event grid and the model update. The other tests
        ''' cover the empty starting path through the main menu, and a table name holding a
        ''' backtick. TheApp and ThisContext are global state set by these tests.
        ''' </summary>
        Private Const Model As String = "vmstest"

        Private Shared Sub Exec(sql As String, ParamArray values As Object())
            Using conn As New MySqlConnection("server=localhost;port=3306;user=root;password=;database=selectionRegions")
                conn.Open()
                Using cmd As New MySqlCommand(sql, conn)
                    For i = 0 To values.Length - 1
                        cmd.Parameters.AddWithValue("@p" & i, values(i))
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Sub MakeModelTables()
            ' Dropping both tables first lets a rerun start from the same seed rows. The name is
            ' concatenated inside backticks because a table name cannot be a parameter.
            Exec("DROP TABLE IF EXISTS `" & Model & "`, `" & Model & "_Events`")
            Exec("CREATE TABLE `" & Model & "` LIKE VMSModel")
            Exec("CREATE TABLE `" & Model & "_Events` LIKE VMSModel_Events")
            Dim insertControl = "INSERT INTO `" & Model & "` (ID, CTRLNAME, X, Y, Z, CTRLSTAT, CTRLTYPE, Region) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)"
            ' Controls 1 and 2 give the regions North and South, and types and statuses of 8, 1
            ' and 1, 2. Control 3 has zero type and status and adds no new region.
            Exec(insertControl, 1, "Door 1", 10, 20, 30, 1, 8, "North")
            Exec(insertControl, 2, "Reg 2", 100, 0, 0, 2, 1, "South")
            Exec(insertControl, 3, "Unknown", 0, 0, 0, 0, 0, "North")
            Dim insertEvent = "INSERT INTO `" & Model & "_Events` (PrimaryID, Description, StartTime, EventProperty, EventVariable) VALUES (@p0, @p1, @p2, @p3, @p4)"
            ' For North with the date 2026-01-01, only "door opened" should show. The 2030 event
            ' is after the date, and control 2's event is in South.
            Exec(insertEvent, 1, "door opened", New DateTime(2020, 1, 1), "X", 1)
            Exec(insertEvent, 1, "later event", New DateTime(2030, 1, 1), "X", 1)
            Exec(insertEvent, 2, "south event", New DateTime(2020, 1, 1), "Y", 1)
        End Sub

        <Fact>
        Public Sub VmsReadsRegionsAndEventsAndUpdatesTheModelControls()
            MakeModelTables()
            ' btnFind is expected to put the file name without its extension, "vmstest", into
            ' txtVMSFile.
            TheApp.CurrentModel.Path = "/mines/" & Model & ".vsm"
            ThisContext.Database.Objects.Clear()
            ' door lies 0.5 from seeded Door 1 at (10, 20, 30), inside the radius of 2 set below;
            ' farDoor at X 500 lies outside it.
            Dim door As New VentsimObjects.Control With {.LocalID = 7, .X = 10.5, .Y = 20, .Z = 30, .ClassName = "X"}
            Dim farDoor As New VentsimObjects.Control With {.LocalID = 8, .X = 500, .ClassName = "X"}
            ThisContext.Database.Objects.AddRange({door, farDoor})

            Using f As New frmVMS()
                f.Show()
                Assert.Equal({"North", "South"}, f.cmbViewRegion.Items.Cast(Of String).OrderBy(Function(s) s))
                f.LoadVMSResistances()
                ' The expected IDs are the nonzero CTRLTYPE values (1, 8) and CTRLSTAT values (1,
                ' 2) seeded above.
                Assert.Equal({1, 8}, f.ControlList.Select(Function(c) c.ID).OrderBy(Function(i) i))
                Assert.Equal({1, 2}, f.StatusList.Select(Function(c) c.ID).OrderBy(Function(i) i))

                f.cmbViewRegion.SelectedItem = "North"
                f.datePick.Value = New DateTime(2026, 1, 1)
                ' No model name in the box: a warning and no grid.
                f.BtnUpdateGrid.PerformClick()
                Assert.Null(f.DataGridView1.DataSource)
                Assert.StartsWith("Please Specify", Messages.Last())

                f.btnFind.PerformClick()
                Assert.Equal(Model, f.txtVMSFile.Text)
                f.BtnUpdateGrid.PerformClick()
                Assert.Equal(2, f.DataGridView1.Rows.Count) ' the filtered row and the new row
                Assert.Equal("door opened", f.DataGridView1.Rows(0).Cells("EventDescription").Value)

                f.nmRadius.Value = 2
                f.UpdateModel.PerformClick()
                Assert.True(door.Data.BlockedStatus)
                Assert.False(farDoor.Data.BlockedStatus)
                Assert.Equal({7, 8}, ThisContext.Selection.Select(Function(o) o.LocalID))
            End Using
        End Sub

        ' Tools > VMS with the model the program starts with (no name, so no table): the form
        ' closes, the error is logged and the main window stays.
        <Fact>
        Public Sub VmsMenuWithTheStartingModelLogsTheError()
            ' An empty path gives an empty table name, which the server rejects with the message
            ' checked below.
            TheApp.CurrentModel.Path = ""
            Dim log As String = Global.Ventsim.ErrorLogFile()
            ' The log length is taken before the click, so the assertion reads only text appended
            ' by it.
            Dim logLength As Long = If(IO.File.Exists(log), New IO.FileInfo(log).Length, 0)
            Using main As New Global.Ventsim.frmMainForm()
                main.Show()
                main.VMSToolStripMenuItem.PerformClick()
                Assert.Contains("Incorrect table name ''", IO.File.ReadAllText(log).Substring(CInt(logLength)))
                Assert.True(main.Visible)
            End Using
        End Sub

        ' A model name holding a backtick stays inside the quoted table name; a model with no
        ' controls gives no regions.
        <Fact>
        Public Sub ModelNameIsQuotedAsOneTableName()
            ' The doubled backtick inside the quoted name is one backtick, so the table is named
            ' vms`quote.
            Exec("DROP TABLE IF EXISTS `vms``quote`")
            Exec("CREATE TABLE `vms``quote` LIKE VMSModel")
            Using f As New frmVMS()
                ' The table has no rows yet, so no region comes back.
                Assert.Empty(f.GetRegionList("vms`quote"))
                Exec("INSERT INTO `vms``quote` (ID, Region) VALUES (@p0, @p1)", 1, "East")
                Assert.Equal({"East"}, f.GetRegionList("vms`quote"))
            End Using
        End Sub

    End Class
End Namespace
