' A Windows Forms dialog that lists escape paths in a chart control and mirrors whichever paths
' are selected in a detail control. The _Load handler calls LoadFilter, which clears the filter
' combo box and calls RefreshEscapeRoutes, and that calls LoadCurrentEscapeRoute to attach
' ChartPathSelectedChanged to each path chart. When a chart's selection changes, the selected
' paths go to the detail control and the status bar is refreshed. Toolbar handlers pass select-all
' and visibility requests on to the chart control.
Imports VentsimGraph

Public Class dlgEscapeRoutes
    Dim typeOfEscape As EscapeType
    Dim defaultUnits As String

    ''' <summary>
    ''' AllPaths is 0, and RecommendPathOnly takes 1 implicitly.
    ''' </summary>
    Public Enum PathFilter
        AllPaths = 0
        RecommendPathOnly
    End Enum

    Private m_Filter As PathFilter
    Private _loader As Boolean

    Dim important_Min_WC As Double
    Dim important_Max_Units As Double


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call LoadPaths()
    End Sub

    ''' <summary>
    ''' The Select chooses display wording from typeOfEscape, so People gives "People" and "Person".
    ''' Any other value, SCSR included, leaves both strings empty and showPanelControls True.
    ''' </summary>
    Public Sub LoadPaths()
        Dim escapingDestination As String = ""
        Dim escapingItemDescription As String = ""
        Dim showPanelControls As Boolean = True

        Select Case typeOfEscape
            Case EscapeType.People
                escapingDestination = "People"
                escapingItemDescription = "Person"
                showPanelControls = True
            Case EscapeType.SCSR

        End Select

    End Sub

    Private Sub PrintPreview(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Public Sub LoadCurrentEscapeRoute()
        Dim idx As Integer
        ' Runs from 0 to PathsCount() - 1, so nothing happens when there are no paths. AddHandler
        ' does not check for an existing subscription, so each call adds one more handler per
        ' chart.
        For idx = 0 To EscapePathChartControl1.PathsCount() - 1
            AddHandler EscapePathChartControl1.PathChartCtl(idx).SelectedPathChanged, AddressOf ChartPathSelectedChanged
        Next

    End Sub


    ''' <summary>
    ''' e holds the paths now selected in the chart that raised the event. The detail control is
    ''' updated before the status bar.
    ''' </summary>
    Public Sub ChartPathSelectedChanged(ByVal sender As Object, ByVal e As List(Of EmergencyPathInfo))

        EscapePathDetailControl1.UpdateSelectedPaths(e)

        Call UpdateStatusBar()
    End Sub

    Public Sub SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call UpdateStatusBar()
    End Sub

    Public Sub UpdateStatusBar()
        ToolStripStatusLabel1.Text = "Path Selected"
    End Sub

    Private Sub _Load(ByVal sender As Object, ByVal e As System.EventArgs)

        Call LoadFilter(ToolStripComboBoxFilter)

    End Sub

    Public Sub LoadFilter(ByRef comboxBox As ToolStripComboBox)
        comboxBox.Items.Clear()


        ' Nothing is passed for both arguments because RefreshEscapeRoutes does not read them.
        Call RefreshEscapeRoutes(Nothing, Nothing)
    End Sub

    Private Sub ResetFilters()

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBoxRoutes.SelectedIndexChanged

    End Sub

    Private Sub ShowComboBox_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RefreshEscapeRoutes(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call LoadCurrentEscapeRoute()

    End Sub

    Private Sub FilterComboBox_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Disposes the chart control and both tool strips when the form closes.
    ''' </summary>
    Private Sub dlgEscapeRoutes_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        EscapePathChartControl1.Dispose()
        ToolStrip3.Dispose()
        ToolStrip1.Dispose()
    End Sub

    Private Sub dlgEscapeRoutes_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate

    End Sub

    Private Sub UpdateControls()

    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Public Function GetEmergencyPathInformation(ByRef destinations As List(Of EscapeDestination)) As List(Of EmergencyPathInfo)
        ' Assigning to the function name sets its return value, which here is Nothing.
        GetEmergencyPathInformation = Nothing



    End Function


    Private Sub ToolStripButtonSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs)
        EscapePathChartControl1.SelectAllEscapeRoute()
    End Sub

    Private Sub ShowRoutes_Changed(ByVal sender As Object, ByVal e As EventArgs)
        EscapePathChartControl1.UpdateEscapeRouteVisibility()
    End Sub

End Class
