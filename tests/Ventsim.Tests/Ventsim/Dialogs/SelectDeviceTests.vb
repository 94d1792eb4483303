Imports Xunit
Imports Ventsim

Namespace Ventsim.Dialogs

    ''' <summary>The smart device list of SelectDevice, its used/all option and its filter.</summary>
    <Collection("MainWindow")>
    Public Class SelectDeviceTests

        ' Unused devices only, then all of them (placed ones in red); the filter greys the
        ' devices whose name does not hold the text, in any case.
        <Fact>
        Public Sub DevicesAreListedAndFiltered()
            Dim devices = mIsMain.mObjectManager.ObjectList("smartdevice")
            devices.Clear()
            devices.Add(New SmartDevice With {.Name = "Fan", .comment = "North", .Index = 1})
            devices.Add(New SmartDevice With {.Name = "Fan", .Index = 3, .used = True})
            devices.Add(New SmartDevice With {.Name = "Door", .Index = 4})
            Using f As New SelectDevice()
                f.Show()
                f.rbUnUsed.AutoSize = Not f.rbUnUsed.AutoSize
                Assert.False(mIsMain.mOptionsManager.mDeviceBrowser.ShowAllDevices)
                Assert.Equal({"Fan - North", "Door"}, f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                f.rbAll.AutoSize = Not f.rbAll.AutoSize
                Assert.Equal(3, f.ListView1.Items.Count)
                Assert.Equal(Color.DarkRed, f.ListView1.Items(1).ForeColor)
                f.txtFilter.Text = "NORTH"
                Assert.Equal(Color.DarkGreen, f.ListView1.Items(0).ForeColor)
                Assert.Equal(Color.LightGray, f.ListView1.Items(2).ForeColor)
                f.Button1.PerformClick()
                Assert.Equal(DialogResult.OK, f.DialogResult)
            End Using
        End Sub

        ' The filter tests the same name key as the list fill (name and comment, or name and
        ' index), and clearing it gives the greyed devices their colours back.
        <Fact>
        Public Sub FilterKeepsToTheNameKeyAndClearingRestoresColours()
            Dim devices = mIsMain.mObjectManager.ObjectList("smartdevice")
            devices.Clear()
            devices.Add(New SmartDevice With {.Name = "Fan", .Index = 1})
            devices.Add(New SmartDevice With {.Name = "Door", .Index = 2, .used = True})
            Using f As New SelectDevice()
                f.Show()
                f.rbAll.AutoSize = Not f.rbAll.AutoSize
                f.txtFilter.Text = "2"
                Assert.Equal(Color.LightGray, f.ListView1.Items(0).ForeColor)
                Assert.Equal(Color.DarkRed, f.ListView1.Items(1).ForeColor)
                f.txtFilter.Text = ""
                Assert.Equal(Color.DarkGreen, f.ListView1.Items(0).ForeColor)
            End Using
        End Sub

    End Class

End Namespace
