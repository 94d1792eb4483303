Imports System.Threading
Imports Xunit

Namespace Ventsim.Dialogs

    ''' <summary>The simulation progress window and the high resolution timer; adding a VentLog reading.</summary>
    <Collection("MainWindow")>
    Public Class SimProgressAndVentlogTests

        ' Shown, the window holds no mouse capture; its button takes it.
        <Fact>
        Public Sub SimProgressButtonTakesTheMouseCapture()
            Using f As New Global.Ventsim.dlgSimInProgress()
                f.Show()
                Assert.False(f.Capture)
                f.Button1.PerformClick()
                Assert.True(f.Capture)
            End Using
        End Sub

        ' Elapsed counts from the last reset, in seconds or milliseconds, from the performance counter.
        <Fact>
        Public Sub TimerCountsFromTheLastReset()
            Assert.Equal(0.0, Global.Ventsim.TimerUtility.Timer(Global.VentsimUI.DirectXTimer.Reset_Elapsed))
            Thread.Sleep(50)
            Dim seconds = Global.Ventsim.TimerUtility.Timer(Global.VentsimUI.DirectXTimer.Elapsed)
            Dim ms = Global.Ventsim.TimerUtility.Timer(Global.VentsimUI.DirectXTimer.Elapsedx1000)
            Assert.InRange(seconds, 0.045, 5.0)
            Assert.InRange(ms, seconds * 1000.0, 5000.0)
            Assert.Equal(Stopwatch.Frequency, Global.Ventsim.TimerUtility.Timer(Global.VentsimUI.DirectXTimer.TickCountPerSec))
        End Sub

        ' The station row fills the dialog; with autolabelling on, the date and comments are taken
        ' from it and the survey fields are hidden.
        <Fact>
        Public Sub AddReadingFillsTheStationAndAutolabels()
            Dim stations As New DataSet()
            Dim t = stations.Tables.Add()
            For Each c In {"sitePointID", "location", "Area", "AreaUnits", "Comments"}
                t.Columns.Add(c)
            Next
            t.Rows.Add("S1", "Main intake", "12.5", "m2", "first")
            t.Rows.Add("S2", "Return shaft", "20", "m2", "after blast")
            Dim units = {"Anemometer", "Gas meter"}
            Dim day = New Date(2024, 3, 1, 8, 30, 0)
            Using f As New Global.Ventsim.dlgVentlogAddNew("", day, stations, units, HideNextLocation:=True, AutoLocationVal:=1)
                Assert.Equal("Add Reading for Return shaft", f.Text)
                Assert.Equal({"S2", "20", "m2", "Anemometer"}, {f.StationIDVal.Text, f.txtArea.Text, f.lblAreaUnits.Text, f.cmb_Name.Text})
                Assert.False(f.PickLocation.Enabled)
                Assert.Same(f.cmdOK, f.AcceptButton)
                Assert.Equal("", f.CommentsTextBox.Text)
            End Using
            Global.Ventsim.RibbonBarAirways.CboAutolabellingEnabled.Checked = True
            Try
                Using f As New Global.Ventsim.dlgVentlogAddNew("", day, stations, units, AutoLocationVal:=1)
                    f.Show()
                    Assert.Equal(day, f.DateTimeValDateTimePicker.Value)
                    Assert.Equal("after blast", f.CommentsTextBox.Text)
                    Assert.False(f.ReasonForReading.Visible)
                    Assert.True(f.PickLocation.Enabled)
                End Using
            Finally
                Global.Ventsim.RibbonBarAirways.CboAutolabellingEnabled.Checked = False
            End Try
        End Sub

    End Class

End Namespace
