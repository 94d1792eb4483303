' Converts a heat event script to and from DataTable form, on a form whose other handlers for
' buttons, menu items and the event list carry no behaviour yet. GetSimplifiedTable and
' GetStandardTable go from a typeHeatScript to a table: each sets up the columns, then adds one
' row per entry in the script's FireEvents through the table's BuildFromEvent. BuildFromDataTable
' and BuildFromSimplifiedDataTable go the other way. They pass each row to the script's
' BuildFromTableRow or BuildFromSimplifiedTableRow, and report success only when every row was
' accepted.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports QualaTro
Imports VentsimObjects
Imports VentsimSimulation
Imports NLog

Public Class frmHeatEventScript
    ''' <summary>
    ''' Shared, so one logger named after this class serves every instance of the form.
    ''' </summary>
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

#Region "Private Variables"

    Private dataloading As Boolean
    Public initialEvent As Integer
    Public initialAirway As Integer
    Public preLoadEvent As Integer
    Private PreviousEventName As String
    Public forDoor As Boolean

#End Region

#Region "Event Handlers"

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub LoadScript()

    End Sub

    Private Sub frmHeatEventScript_Load(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub btnNewPreset_Click(ByVal Sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub ResetScript()

    End Sub

    Private Sub btnCopyPreset_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub RefreshPresets()

    End Sub

    Private Sub btnRemovePreset_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

#End Region

#Region "Home Page"

#Region "Fire Events"

    Private Function FindEventIndex(ByVal heatEvent As QualaTro.typeHeatEvent) As Integer
        Return 0
    End Function

    Private Sub btnAddEvent_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub btnEditEvent_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub EventAddNew()

    End Sub

    Private Function GetEventPosition(ByVal index As Integer) As Integer
        Return 0
    End Function

    Private Sub EventEdit()

    End Sub

    Private Function CreateEventForm() As frmHeatEvent
        Return Nothing
    End Function

    Private Sub btnDuplicate_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Function ValidateScript() As Boolean
        Return True
    End Function

    Private Sub EventList_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub EventList_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Public Sub UpdateList()

    End Sub

    Private Sub btnEventUp_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub UpdateButtons()

    End Sub

    Private Sub frmHeatEventScript_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)

    End Sub

    Private Sub btnEventDown_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub InsertEventToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub RemoveEventToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub MoveUpToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

#End Region

#End Region 'EVENTS

#Region "My Code"

#Region "Datatable Event Handlers"

    ''' <summary>
    ''' Builds a table with a fixed set of columns defined here rather than in GetStandardDatatable,
    ''' then fills it from the script's fire events.
    ''' </summary>
    Public Function GetSimplifiedTable(ByRef script As VentsimObjects.typeHeatScript) As DataTable

        Dim oEvent As QualaTro.typeHeatEvent
        Dim blnHadErrors As Boolean

        Dim dt As New DataTable

        'Build appropriate columns for our datatable:

        With dt
            .Columns.Add("Name", GetType(String))
            .Columns.Add("Start Trigger", GetType(String))
            .Columns.Add("Start Value", GetType(Single))
            .Columns.Add("Stop Trigger", GetType(String))
            .Columns.Add("Stop Value", GetType(Single))
            .Columns.Add("Event Type", GetType(String))
            .Columns.Add("Value 1", GetType(Single))
            .Columns.Add("Value 2", GetType(Single))
            .Columns.Add("Delay", GetType(Single))
            .Columns.Add("Reference", GetType(Integer))
            .Columns.Add("ObjectType", GetType(String))
            .Columns.Add("DoorLeakageValue", GetType(Single))
            .Columns.Add("CrackLeakageValue", GetType(Single))

            'smokefumes
            .Columns.Add("SmokeX", GetType(Single))
            .Columns.Add("SmokeY", GetType(Single))
            .Columns.Add("SmokeColor", GetType(String))
            .Columns.Add("SmokeRadius1", GetType(Single))
            .Columns.Add("SmokeRadius2", GetType(Single))
            .Columns.Add("ShowSmokeDot", GetType(Boolean))
        End With

        ' Insert fire events:
        For Each oEvent In script.FireEvents
            ' The BuildFromEvent call comes before OrElse, so it still runs for every event after
            ' an earlier one has failed. Any failure sticks, because once the flag is True it
            ' stays True.
            blnHadErrors = Not dt.BuildFromEvent(oEvent) OrElse blnHadErrors
        Next oEvent

        ' The table is returned whether or not any event failed. A script with no fire events
        ' gives all 19 columns and no rows.
        Return dt

    End Function

    Private Sub CopyEventsToClipboard()

    End Sub

    Private Sub ReadDefaultEventsTable()

    End Sub

#End Region

#Region "Hidden Functions"

    ''' <summary>
    ''' Feeds each row of dt into the script and returns True only if every row was accepted.
    ''' </summary>
    Public Function BuildFromDataTable(ByRef script As VentsimObjects.typeHeatScript, ByRef dt As DataTable) As Boolean

        Dim blnHasErrors As Boolean = False
        Dim dr As DataRow

        For Each dr In dt.Rows
            ' Rows are handled in table order, and a failed row does not stop the loop. For
            ' example, with three rows where the second fails, the flag becomes True at row 2, row
            ' 3 is still built, and the function returns False.
            blnHasErrors = Not script.BuildFromTableRow(dr) OrElse blnHasErrors
        Next dr

        ' A table with no rows leaves the flag False, so it returns True without changing the
        ' script.
        Return Not blnHasErrors

    End Function

    ''' <summary>
    ''' Works the same way as BuildFromDataTable, but each row goes through
    ''' BuildFromSimplifiedTableRow. It also returns True for an empty table.
    ''' </summary>
    Public Function BuildFromSimplifiedDataTable(ByRef script As VentsimObjects.typeHeatScript, ByRef dt As DataTable) As Boolean

        Dim blnHasErrors As Boolean = False
        Dim dr As DataRow

        For Each dr In dt.Rows
            ' The row handler is called before OrElse, so every row is processed even after a
            ' failure.
            blnHasErrors = Not script.BuildFromSimplifiedTableRow(dr) OrElse blnHasErrors
        Next dr

        Return Not blnHasErrors

    End Function

    ''' <summary>
    ''' Works like GetSimplifiedTable except that the column layout comes from GetStandardDatatable.
    ''' Rows are added one per fire event in the script's order.
    ''' </summary>
    Public Function GetStandardTable(ByRef script As VentsimObjects.typeHeatScript) As DataTable
        Dim blnHadErrors As Boolean

        Dim dt As New DataTable

        ' The table created on the line above is replaced here, so the columns are whatever
        ' GetStandardDatatable returns.
        dt = GetStandardDatatable()

        ' Insert fire events:
        Dim event1 As QualaTro.typeHeatEvent

        For Each event1 In script.FireEvents
            ' Every event is passed to BuildFromEvent, whatever happened to earlier ones, and the
            ' table is returned in either case.
            blnHadErrors = Not dt.BuildFromEvent(event1) OrElse blnHadErrors
        Next event1

        Return dt

    End Function

#End Region

    Private Sub EventsToTable_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub EventList_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)

    End Sub

#End Region 'PROCEDURES

    Public Sub PasteFireEventGridData(ByRef activeGrid As System.Windows.Forms.DataGridView)

    End Sub

#Region "Event Buttons"

    Private Sub btn_CopytoClipBoard_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub PasteToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub btnFireWizard_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub btnGagWizard_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

#End Region

End Class
