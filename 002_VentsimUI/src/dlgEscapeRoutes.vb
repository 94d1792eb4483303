' A dialog that shows emergency escape paths and the figures for the one selected in a chart.
' Chart selection events fill or clear a set of info labels from EmergencyPathInfo objects.
' Selection changes refresh the status bar behind a re-entrancy flag. Loading the current route
' passes the EscapeToFilter control to LoadFilter, which asks GetEmergencyPathInformation for path
' data.
Imports VentsimGraph

Public Class dlgEscapeRoutes
    Public Enum PathFilter
        AllPaths
        RecommendPathOnly
    End Enum

    Private _CurrentDestination As String
    Private pathFilterType As PathFilter
    ''' <summary>
    ''' Set only while SelectionChanged runs UpdateStatusBar, so a selection event raised during
    ''' that update returns at once instead of nesting.
    ''' </summary>
    Private currentlyLoading As Boolean
    Private prevSplitterPosition1 As Double
    Private prevSplitterPosition2 As Double

    Private Sub PathsToDataGrid_Click(sender As Object, e As EventArgs)

        UpdateStatusBar()

    End Sub
    Public Sub LoadPaths()
    End Sub

    Private Sub chkSpreadSheetView_Click(sender As Object, e As EventArgs) Handles chkSpreadSheetView.Click
        ' Checked is read as it stands when the click fires: the charts panel is hidden while
        ' spreadsheet view is checked and shown otherwise.
        If chkSpreadSheetView.Checked Then
            ChartsPanel.Visible = False
        Else
            ChartsPanel.Visible = True
        End If

    End Sub

    Public Sub LoadCurrentEscapeRoute()
        ' Which LoadFilter overload runs depends on the declared type of EscapeToFilter, either
        ' ComboBox or ToolStripComboBox.
        LoadFilter(Me.EscapeToFilter)
    End Sub
    Public Sub ChartPathSelectedChanged(sender As Object, e As List(Of EmergencyPathInfo))

        ' Details appear only for exactly one selected path; zero or several paths clear every
        ' label instead.
        If e.Count = 1 Then
            Dim path = e(0)

            Me.ChartInfo_DestinationName.Text = path.Destination.Name
            Me.ChartInfo_PathNumber.Text = path.PathNum

            Me.ChartInfo_TotalDistance.Text = path.distance
            ' The "##.#" format rounds to one decimal and drops a leading zero, so 12.36 shows
            ' "12.4" and 0.44 shows ".4".
            Me.ChartInfo_TotalTime.Text = path.Time.ToString("##.#")
            Me.ChartInfo_TimeClimbing.Text = path.TimeUp.ToString("##.#")
            Me.ChartInfo_TimeWalking.Text = path.TimeFlat.ToString("##.#")

            Me.ChartInfo_COMax.Text = path.COMax.ToString("##.#")

            ' Minutes over the exposure limits use four decimals, so 0.01234 shows ".0123".
            Me.ChartInfo_AboveTWA.Text = path.OverTWAMinutes.ToString("##.####")
            Me.ChartInfo_AboveSTEL.Text = path.OverSTELMinutes.ToString("##.####")
            Me.ChartInfo_MinVisibility.Text = path.minVisibility.ToString("##.#")
            Me.ChartInfo_SegmentCount.Text = path.LinksOrdered.Count

            Me.ChartInfo_TWA8Hours.Text = path.MinutesOverTWA8Hour

        Else
            Me.ChartInfo_DestinationName.Text = ""
            Me.ChartInfo_PathNumber.Text = "N/A"
            Me.ChartInfo_TWA8Hours.Text = ""

            Me.ChartInfo_TotalDistance.Text = ""
            Me.ChartInfo_TotalTime.Text = ""
            Me.ChartInfo_TimeClimbing.Text = ""
            Me.ChartInfo_TimeWalking.Text = ""
            Me.ChartInfo_MinVisibility.Text = ""

            Me.ChartInfo_COMax.Text = ""

            Me.ChartInfo_AboveTWA.Text = ""
            Me.ChartInfo_AboveSTEL.Text = ""

            ' With several paths selected this label shows how many paths were selected, not a
            ' segment count; for example, 3 selected paths give "N/A" as the path number and "3"
            ' here.
            Me.ChartInfo_SegmentCount.Text = e.Count
        End If


    End Sub
    Public Sub SelectionChanged(sender As Object, e As EventArgs)

        If currentlyLoading Then Return

        currentlyLoading = True

        UpdateStatusBar()

        currentlyLoading = False

    End Sub
    Public Sub UpdateStatusBar()
    End Sub

    Public Sub LoadFilter(ByRef comboxBox As ToolStripComboBox)
    End Sub

    Public Sub LoadFilter(ByRef comboxBox As ComboBox)


        ' Called with no destination list, and the returned list is not kept.
        Me.GetEmergencyPathInformation(Nothing)

    End Sub

    Private Sub UpdateView()

    End Sub

    Private Sub dlgEscapeRoutes_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub LayoutChanged()


    End Sub

    Public Function GetEmergencyPathInformation(ByRef destinations As List(Of EscapeDestination)) As List(Of EmergencyPathInfo)
        ' Returns Nothing for any input, so callers must handle a null list.
        Return Nothing
    End Function

    Private Sub rbtnNoThoroughfare_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnViewSelectedChart_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnViewSelectedTable_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub rbtnNoThoroughfare_CheckedChanged_1(sender As Object, e As EventArgs)
    End Sub

    Private Sub chkFlashingEnds_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub chkNoTville_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnShowCO_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnShowLimits_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnSetWBT_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ChartsPanel_Paint(sender As Object, e As EventArgs)

    End Sub

    Private Sub EscapeToFilter_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ChkRecommended_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkRefuge_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub EscapeToFilterText_KeyDown(sender As Object, e As KeyEventArgs) Handles EscapeToFilterText.KeyDown

    End Sub

    ''' <summary>
    ''' Although named for ResizeEnd, this handles Resize, so it runs on every size change during a
    ''' drag.
    ''' </summary>
    Private Sub dlgEscapeRoutes_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.Resize
    End Sub

End Class
