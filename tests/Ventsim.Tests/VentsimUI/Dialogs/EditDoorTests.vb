Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The door editor's information page.</summary>
    Public Class EditDoorTests

        ' The index comes from the door, the wet bulbs from the entry named by g_Doorname; with no
        ' entry of that name the entry shown before stays.
        <Fact>
        Public Sub UpdateInfoShowsTheNamedEntry()
            Dim shown As New DoorEntry With {.name = "Old"}
            shown.pressureElement.WB_IN = 1
            Dim named As New DoorEntry With {.name = "Main door"}
            named.pressureElement.WB_IN = 21.5F
            named.pressureElement.WB_OUT = 24
            g_soe = New DoorEntryStore
            g_soe.doors.Add(named)
            g_doorSheffer = shown
            g_Doorname = "Main door"
            Using d As New dlgEditDoor()
                d.UpdateInfo(New VentsimObjects.Door With {.Index = 7})
                Assert.Equal({"7", (21.5).ToString(), "24"}, {d.txtIndexMain.Text, d.txtMIN.Text, d.txtMOUT.Text})
                g_Doorname = "No such door"
                g_doorSheffer = shown
                d.UpdateInfo(New VentsimObjects.Door With {.Index = 8})
                Assert.Equal("1", d.txtMIN.Text)
            End Using
        End Sub
        ' The position box takes positions from -10001 up to 999.99.
        <Fact>
        Public Sub PositionTakesValuesInItsRange()
            Using d As New dlgEditDoor()
                d.PosInput.Value = 12.5D
                Assert.Equal(12.5D, d.PosInput.Value)
                d.PosInput.Value = -40D
                Assert.Equal(-40D, d.PosInput.Value)
                Assert.Equal(999.99D, d.PosInput.Maximum)
            End Using
        End Sub

    End Class
End Namespace
