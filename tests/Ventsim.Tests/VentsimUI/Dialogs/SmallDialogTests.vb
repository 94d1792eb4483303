Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The small dialogs.</summary>
    Public Class SmallDialogTests

        ' The captions and message are copied on Load; an empty far-left caption hides that button,
        ' and each button records which one closed the box.
        <Fact>
        Public Sub CustomMessageBoxShowsCaptionsAndRecordsTheButton()
            Using d As New dlgCustomMsgBox With {.Message = "Save changes?", .FormName = "Model", .buttonLeftName = "Yes", .buttonMidName = "No"}
                d.Show()
                Assert.Equal({"Yes", "No", "Save changes?", "Model"}, {d.btnLeft.Text, d.btnMid.Text, d.msgText.Text, d.Text})
                Assert.False(d.btnFarLeft.Visible)
                d.btnMid.PerformClick()
                Assert.Equal(dlgCustomMsgBox.Responses.MidButton, d.ResultCustom)
                Assert.Equal(DialogResult.OK, d.DialogResult)
            End Using
        End Sub

        ' Sizes up to 1,000,000 bytes show in KB, larger ones in MB; no total size means failure.
        <Theory>
        <InlineData(750000L, 375000L, 50.0, "Downloading 375 KB of 750 KB", "50%")>
        <InlineData(2500000L, 500000L, 20.0, "Downloading 0.5 MB of 2.5 MB", "20%")>
        <InlineData(Nothing, 1000L, Nothing, "Download Failed", "")>
        Public Sub DownloadProgressShowsSizesInKilobytesOrMegabytes(total As Long?, done As Long, percent As Double?, message As String, label As String)
            Using d As New dlgDownloadProgress()
                d.LblProgress.Text = ""
                d.updateDownloadHttpClient(total, done, percent)
                Assert.Equal(message, d.txtMessage.Text)
                Assert.Equal(label, d.LblProgress.Text)
            End Using
        End Sub

        ' One selected path fills the details; several show "N/A" and how many there are.
        <Fact>
        Public Sub EscapeRoutesShowTheSelectedPath()
            Using d As New dlgEscapeRoutes()
                Dim path As New EmergencyPathInfo With {.Destination = New EscapeDestination With {.Name = "Refuge 2"}, .PathNum = 4, .Time = 12.34F, .COMax = 0.5F, .OverTWAMinutes = 0.12345F}
                path.LinksOrdered.AddRange({7, 8, 9})
                d.ChartPathSelectedChanged(Nothing, New List(Of EmergencyPathInfo) From {path})
                Assert.Equal({"Refuge 2", "4", "12.3", ".5", ".1235", "3"}, {d.ChartInfo_DestinationName.Text, d.ChartInfo_PathNumber.Text, d.ChartInfo_TotalTime.Text, d.ChartInfo_COMax.Text, d.ChartInfo_AboveTWA.Text, d.ChartInfo_SegmentCount.Text})
                d.ChartPathSelectedChanged(Nothing, New List(Of EmergencyPathInfo) From {path, path})
                Assert.Equal({"N/A", "", "2"}, {d.ChartInfo_PathNumber.Text, d.ChartInfo_TotalTime.Text, d.ChartInfo_SegmentCount.Text})
            End Using
        End Sub

        ' Each message is a row of subject, status and sender; an unread one shows "(unread)" until
        ' it is opened, which marks it read; delete all collapses the rows.
        <Fact>
        Public Sub MessageListShowsUnreadUntilOpened()
            Dim mail As New ZalnorexLicensing.VentsimMailMessages()
            mail.info.Add(New List(Of String) From {"Licence renewal", "office@example.com", "2026-12-01", "False", "17", "normal"})
            mail.info.Add(New List(Of String) From {"Update ready", "office@example.com", "2026-12-02", "True", "18", "normal"})
            Using d As New dlgMessageListForm()
                d.PopulateForm(mail)
                Dim rows = d.FlowLayoutPanel1.Controls.Cast(Of Control)().ToList()
                Assert.Equal(2, rows.Count)
                Assert.Equal({"Licence renewal", "(unread)"}, {rows(0).Controls(0).Text, rows(0).Controls(1).Text})
                Assert.Equal(" ", rows(1).Controls(1).Text)
                d.DisplayFullMessage(0)
                Assert.Equal("True", mail.info(0)(mail.info_readLoc))
                Assert.Equal(" ", rows(0).Controls(1).Text)
            End Using
        End Sub

        ' The first load sets the grid up; a load at the same timeline does nothing; a changed
        ' timeline refills the grid with the active route's segments.
        <Fact>
        Public Sub EscapeSegmentsRefillOnlyWhenTheTimelineChanges()
            CurrentVsetup.ActiveEscape.Segments.Clear()
            CurrentVsetup.ActiveEscape.Segments.Add(New Object() {"1", "120"})
            MaxModelTimeline = 0
            Using d As New dlgEscapeSegments With {.SegmentColumnNames = {"Segment", "Length"}}
                d.LoadPaths()
                Assert.True(d.DataGridView1.ReadOnly)
                Assert.Equal(0, d.DataGridView1.Columns.Count)
                d.LoadSegmentGrid()
                Assert.Equal(0, d.DataGridView1.Columns.Count)
                MaxModelTimeline = 10
                d.LoadSegmentGrid()
                Assert.Equal(2, d.DataGridView1.Columns.Count)
                Assert.Equal("120", d.DataGridView1.Rows(0).Cells(1).Value)
            End Using
        End Sub

        ' Hourly intervals: 24 back-to-back hours from midnight, each with 0 to 5 machines and a
        ' derate below one half; the entries the dialog was given stay as they were.
        <Fact>
        Public Sub TrackTimesMakesHourlyIntervals()
            Dim given As New List(Of typeTrackMachineTimeInput)
            Using d As New dlgTrackTimes(given, "Decline", "Truck")
                d.Show()
                d.SetHourlyIntervals.PerformClick()
                Dim times = DirectCast(GetType(dlgTrackTimes).GetField("mInputTimes", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d), List(Of typeTrackMachineTimeInput))
                Assert.Equal(24, times.Count)
                Assert.Equal(Date.Today, times(0).IntervalStart)
                Assert.True(times.Zip(times.Skip(1), Function(a, b) a.IntervalEnd = b.IntervalStart).All(Function(x) x))
                Assert.Equal(Date.Today.AddDays(1), times(23).IntervalEnd)
                Assert.True(times.All(Function(t) t.TrackMachineCount <= 5 AndAlso t.DerateFraction < 0.5D))
                Assert.Empty(given)
            End Using
        End Sub

        ' OK closes the note and reports OK, as Cancel closes it and reports Cancel.
        <Fact>
        Public Sub FileNoteOkClosesTheNoteWithOk()
            Using d As New dlgFileNote With {.messageToShow = "Fan 3 replaced", .titleToShow = "Note"}
                d.Show()
                d.OK_Button.PerformClick()
                Assert.False(d.Visible)
                Assert.Equal(DialogResult.OK, d.DialogResult)
            End Using
        End Sub
    End Class
End Namespace
