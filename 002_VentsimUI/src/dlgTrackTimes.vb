Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Imports VentsimObjects
Public Class dlgTrackTimes
    ''' <summary>
    ''' Original entries sent to this dialog to edit
    ''' </summary>
    Public Entries As List(Of typeTrackMachineTimeInput)

    ''' <summary>
    ''' Local copy that gets edited by the dialog, once user accepts,
    ''' these values get copied to the original
    ''' </summary>
    ''' <remarks></remarks>
    Dim mInputTimes As List(Of typeTrackMachineTimeInput)
    ''' <summary>
    ''' Set when the working list is replaced in code rather than by cell edits.
    ''' </summary>
    Dim mForceSynch As Boolean
    ''' <summary>
    ''' Form always sends back a set of entries of unit times
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByRef TimeEntries As List(Of typeTrackMachineTimeInput),
                   TrackName As String,
                   VehicleName As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Entries = TimeEntries
        ' A separate list, so adding or removing rows while editing leaves Entries unchanged.
        mInputTimes = New List(Of typeTrackMachineTimeInput)(TimeEntries)

        txtTrackName.Text = TrackName
        txtVehicleName.Text = VehicleName
        ''This one should happen automatically if the cell is modified
        mForceSynch = False
    End Sub
    ''' <summary>
    ''' If cell values are modified by the user and they don't synch to the 
    ''' displayed grid along with the process of 
    ''' synching their input with the model times, we need to force
    ''' the two to be the same
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub synchEntriesToGrid()
        ' Rebuilds the model from the grid rows in display order; the grid is then bound to this
        ' new list, not to mInputTimes.
        Dim newInputModel As New List(Of typeTrackMachineTimeInput)
        Dim i As Integer
        For i = 0 To GridView1.RowCount - 1

            'grid.DataRowCount gives the outer grid records
            Dim t As typeTrackMachineTimeInput
            ' An empty cell fails these conversions, so every row needs all four values.
            t.IntervalStart = CDate(GridView1.GetRowCellValue(i, "IntervalStart"))
            t.IntervalEnd = CDate(GridView1.GetRowCellValue(i, "IntervalEnd"))
            t.TrackMachineCount = CInt(GridView1.GetRowCellValue(i, "TrackMachineCount"))
            t.DerateFraction = CDec(GridView1.GetRowCellValue(i, "DerateFraction"))
            newInputModel.Add(t)

        Next i

        DataEntryGridDevExpress.DataSource = newInputModel

    End Sub
    ''' <summary>
    ''' This layout event is allowed to entirely reset an existing list as the table may change
    ''' due to the layout event a Lost focus event is still needed to track changes made
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub layoutChartAndGridFromInput()
        Graph.Series.SuspendUpdates()
        Graph.Series.ResumeUpdates()

        ' Rebinding between BeginUpdate and EndUpdate makes the grid redraw once.
        GridView1.BeginUpdate()

        DataEntryGridDevExpress.DataSource = mInputTimes

        GridView1.EndUpdate()
    End Sub

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles Button4.Click

    End Sub

    Private Sub dlgTrackTimes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub SetHourlyIntervals_Click(sender As Object, e As EventArgs) Handles SetHourlyIntervals.Click
        GenerateSamples(1)
    End Sub

    ''' <summary>
    ''' Replaces the working list with back-to-back rows of interval hours each, starting at
    ''' midnight today.
    ''' </summary>
    Private Sub GenerateSamples(interval As Integer)
        Dim i As Integer
        Dim startTime As Date
        startTime = DateTime.Today
        Dim endTime As Date
        Dim traffic As Integer
        Dim speed As Decimal
        mInputTimes = New List(Of typeTrackMachineTimeInput)
        ' Makes 24 / interval rows; with interval 1 that is 24 rows, from 00:00–01:00 through
        ' 23:00 to the next midnight.
        For i = 0 To 24 / interval - 1
            endTime = startTime.AddHours(interval)
            traffic = gRand.Next(0, 6)
            ' Divided by 100 so DerateFraction holds a fraction such as 0.25, not a percentage.
            speed = CDec(gRand.Next(0, 50) / 100.00)
            InsertTimeEntry(mInputTimes, startTime, endTime, traffic, speed)
            ' The next row starts where this one ended, leaving no gaps between intervals.
            startTime = endTime
        Next
        mForceSynch = True
        BindingListTimeInput_ListChanged()

    End Sub

    Private Sub FillGapToLastValue(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ColumnLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingListTimeInput_ListChanged()

    End Sub

    Private Sub dlgTruckTimes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub txtTrackName_Validated(sender As Object, e As EventArgs) Handles txtTrackName.Validated

    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged

    End Sub

End Class
