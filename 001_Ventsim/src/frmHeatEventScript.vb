' Builds DataTables from the events of a typeHeatScript so they can be shown or exported as a
' grid. GetSimplifiedTable walks script.Events in list order and writes one row per event: its
' name and heat output, its start and end as a day number plus formatted time-of-day text, and its
' length in minutes. Before any arithmetic it converts the stored duration through GetSimDuration.
' GetStandardTable walks the same list and copies name, raw duration and heat output without
' conversion. Neither method alters the script, although both take it ByRef.
Imports VentsimData
Imports VentsimGraph
Imports VentsimObjects
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports NPOI.HSSF.UserModel
Imports NPOI.XSSF.UserModel
Imports VentsimSimulation
Imports VentsimSimulation.Sim_Data_Types
Imports QualaTro
Public Class frmHeatEventScript

    '***********************************************************************************************************
    '*** Private Variables
    Private m_Initialised As Boolean

    '***********************************************************************************************************
    '*** Public Variables
    Public initialEvent As Integer
    Public initialAirway As Integer
    Public preLoadEvent As Integer

    '***********************************************************************************************************
    '*** Private Variables
    Private m_ScriptClean As Boolean
    Private m_PresetName As String

    '***********************************************************************************************************
    '*** Private Subs and Functions
    Private Sub rbAirwayNo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub frmHeatEventScript_Load(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub InitialiseForm()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub LoadPresets()
    End Sub

    Private Sub btnEvents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ClearEvents()
    End Sub

    Private Sub rbEventType_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    'Edit a fire Event
    Public Function EditEvent(ByVal myEvent As typeHeatEvent) As Integer
    End Function

    Public Sub EventList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnNewPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Function GetEnumIndex(ByVal index As Integer) As Integer
    End Function

    Public Sub BuildCombo()
    End Sub

    Public Sub btnAddEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Public Function SaveEvents() As Boolean
        Return True
    End Function

    Private Sub EventList_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    Private Sub btnNewBlankPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Public Sub UpdateList()
    End Sub

    Private Sub btnEditEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub RemoveSelectedEvent()
        
    End Sub

    Private Sub EventList_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub btnEventUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub btnEventDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub btnoK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub btnCopyPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    ''' <summary>
    ''' Creates a seven-column table where Heat(kW) and Duration(mins) are Double, the two day
    ''' columns are Integer and the remaining columns hold text, then fills one row per event in
    ''' script.Events order; an empty Events list yields a table with columns but no rows.
    ''' </summary>
    Public Function GetSimplifiedTable(ByRef script As typeHeatScript) As DataTable
        'Create a Table to work with
        Dim dt As New DataTable
        Dim dc As DataColumn
        Dim HeatEvent As typeHeatEvent
        Dim HeatData As typeHeatData
        Dim tmpData(-1) As typeHeatData
        Dim addTime As Integer
        ReDim tmpData(-1)

        'Simplified Table
        dc = New DataColumn("Name")
        dt.Columns.Add(dc)
        dc = New DataColumn("Heat(kW)", GetType(Double))
        dt.Columns.Add(dc)
        dc = New DataColumn("Start Day", GetType(Integer))
        dt.Columns.Add(dc)
        dc = New DataColumn("Start Time")
        dt.Columns.Add(dc)
        dc = New DataColumn("End Day", GetType(Integer))
        dt.Columns.Add(dc)
        dc = New DataColumn("End Time")
        dt.Columns.Add(dc)
        dc = New DataColumn("Duration(mins)", GetType(Double))
        dt.Columns.Add(dc)


        'Add in Data
        For Each HeatEvent In script.Events
            HeatData = HeatEvent.Data
            Dim dr As DataRow = dt.NewRow
            ' Heat output is copied unchanged into the Double column, so the units stay kilowatts
            ' as stored on the event data.
            dr.Item("Heat(kW)") = HeatData.HeatOutputKW
            dr.Item("Name") = HeatEvent.Name

            'Add Start Time
            addTime = HeatData.StartTime
            ' Day is the whole number of 86400-second days in the start time, e.g. 90000 gives day 1.
            ' Math.Truncate rounds toward zero, so start times from -86399 to 86399 all give day 0.
            dr.Item("Start Day") = Math.Truncate(addTime / 86400)
            dr.Item("Start Time") = FormatTimeString(addTime)

            ' GetSimDuration turns the stored Duration into seconds, the same unit as StartTime,
            ' so it can be added to the start here and divided by 60 for minutes further down.
            Dim duration As Integer = GetSimDuration(HeatData.Duration)
            'Add End Time
            dr.Item("End Day") = Math.Truncate((addTime + duration) / 86400)
            ' addTime is reused to hold the end in seconds so that FormatTimeString formats the
            ' end moment rather than the start.
            addTime = addTime + duration
            dr.Item("End Time") = FormatTimeString(addTime)

            ' The / operator yields a Double, so minutes keep their fraction: a duration of 90
            ' seconds is stored as 1.5, not 1.
            dr.Item("Duration(mins)") = duration / 60
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function

    Private Sub CloseForm()
       
    End Sub

    Private Sub CopyToClipboard()
     
    End Sub

    Public Function BuildFromDataTable(ByRef script As typeHeatScript, ByRef dt As DataTable) As Boolean
        Return True
    End Function

    Public Function BuildFromSimplifiedDataTable(ByRef script As typeHeatScript, ByRef dt As DataTable) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Produces a three-column grid of name, duration and heat output for each event in
    ''' script.Events order, without the day and time split that GetSimplifiedTable performs.
    ''' </summary>
    Public Function GetStandardTable(ByRef script As typeHeatScript) As DataTable
        'Create a Table to work with
        Dim dt As New DataTable
        Dim dc As DataColumn
        Dim HeatEvent As typeHeatEvent
        Dim HeatData As typeHeatData
        Dim tmpData(-1) As typeHeatData
        ReDim tmpData(-1)

        'Just do it in seconds, its far easier
        'AutoGrid
        dc = New DataColumn("Name")
        dt.Columns.Add(dc)
        ' This column is created without a type, so it defaults to String and holds the duration
        ' in its text form.
        dc = New DataColumn("Duration")
        dt.Columns.Add(dc)
        dc = New DataColumn("Heat Output(kW)", GetType(Double))
        dt.Columns.Add(dc)

        'Add in Data
        For Each HeatEvent In script.Events
            HeatData = HeatEvent.Data
            Dim dr As DataRow = dt.NewRow
            dr.Item("Name") = HeatEvent.Name
            ' Duration is copied as stored, without GetSimDuration, so this table shows the raw
            ' stored value, while the simplified table shows the converted seconds as minutes.
            dr.Item("Duration") = HeatData.Duration
            dr.Item("Heat Output(kW)") = HeatData.HeatOutputKW
            ' Rows are appended in the same order as script.Events, so row index n matches event n
            ' in the script.
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function

    Private Sub cmbVentFirePresets_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub frmFiresScript_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
       
    End Sub

    Public Sub PasteFireEventGridData(ByRef activeGrid As DataGridView)
    End Sub

    Private Sub btnDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub btnEventsToTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

End Class
