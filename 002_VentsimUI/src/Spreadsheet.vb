Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Patch
Imports QualaTro
Imports VentsimObjects
Imports ceometric.VectorGeometry
Imports VentsimData
Imports VentsimGraph
Imports DevExpress.XtraGrid.Columns
Imports VentsimSimulation
Imports VentsimConnect
Imports ceometric.ComputationalGeometry
Imports VentDuct
Imports RAPlotDLL
Imports NLog
Imports RecommendFan
Imports System.Threading
Imports System.Linq

Public Class Spreadsheet

#Region "Private Variables"

    ''' <summary>
    ''' Holds the RaKey values of the rows selected in gridView, which GetLastSelectedAirways later
    ''' adds to the model selection. Only a non-empty selection replaces it, so clearing the
    ''' grid selection keeps the previous one.
    ''' </summary>
    Private lastSelectionSpot() As Int32
    Private ReadOnly SS As SpreadSheetUtility
    Private focusedRowHandle As Int32
    Private focusedColumnIndex As Int32
    Private spreadsheetLogger As Logger = LogManager.GetCurrentClassLogger()
    Private _informationFound As Boolean
    ''' <summary>
    ''' The object to lock when building the spreadsheet to ensure that only one thread is building at a time.
    ''' </summary>
    Private ReadOnly _buildSpreadsheetLock As New Object()

#End Region


#Region "License Variables"

    Private SSLicenseValidated As Boolean
    Private ReconciliationValidated As Boolean
    Private AUSValidated As Boolean = True


#End Region

#Region "Construction/Destruction"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Closing the window clears the model's selected airways and unchecks the toolbox, so a
        ' selection made from the grid does not outlive the window.
        AddHandler Me.FormClosed, AddressOf Spreadsheet_Form_Closing

        ' Add any initialization after the InitializeComponent() call.
        Me.SS = New SpreadSheetUtility(TheApp.SpreadSheet)

    End Sub

    Private Sub Spreadsheet_Form_Closing(sender As Object, e As FormClosedEventArgs)
        If TheApp.CurrentModel IsNot Nothing Then
            TheApp.CurrentModel.SelectedAirways.Clear()
        End If

        TheApp.Tools.SetToolBoxUnchecked()
    End Sub

#End Region

#Region "Menu Items"

    Private Sub MenuItem10_Click(sender As Object, e As EventArgs)
        Me.RefreshSpreadsheet()
    End Sub

#End Region

#Region "Building Spread Sheets"

    ''' <summary>
    ''' Returns without change when there is no model.
    ''' </summary>
    Public Sub GetLastSelectedAirways()

        Dim model = TheApp.CurrentModel

        If model Is Nothing Then
            Return
        End If

        ' Cleared before the stored selection is checked, so with nothing stored the model ends
        ' with no airways selected.
        model.SelectedAirways.Clear()

        If Me.lastSelectionSpot Is Nothing OrElse Me.lastSelectionSpot.Length <= 0 Then
            Return
        End If

        For i = 0 To Me.lastSelectionSpot.Length - 1

            model.SelectedAirways.Add(Me.lastSelectionSpot(i))

        Next

    End Sub

    Public Sub BuildDefaultSpreadSheet()

        If TheApp.SpreadSheet Is Nothing Then
            Return
        End If

        ' Builds from the active view, and does nothing when the spreadsheet settings are absent.
        BuildSpreadSheet(TheApp.SpreadSheet.ActiveView)

    End Sub

    Public Sub BuildSpreadSheet(ByVal spreadSheetView As SpreadSheetSetting)


        If spreadSheetView Is Nothing Then
            spreadsheetLogger.Log(LogLevel.Error, "No spreadsheet view to build.")
            Logging.LogEvent(LogLevel.Error, "No spreadsheet view to build.")
            Return
        End If

        ' dontSetFilter is left at False, so the view's saved filter string is always applied.
        BuildSpreadSheet(spreadSheetView.Columns, spreadSheetView.FilterString, , spreadSheetView.ExpandedRows)

    End Sub

    ''' <summary>
    ''' Carries over only the field name of the grid column, and returns Nothing when the grid has
    ''' no column there.
    ''' </summary>
    Private Function GetSpreadSheetColumn(index As Integer) As SpreadSheetColumn
        ' Get the column
        Dim column = gridView.Columns(index)

        ' Make sure the column is not empty
        If column Is Nothing Then
            Return Nothing
        End If

        ' Return a new column
        Return New SpreadSheetColumn(column.FieldName, True)
    End Function

    ''' <summary>
    ''' Builds the spreadsheet
    ''' </summary>
    ''' <param name="spreadSheetColumns"></param>
    ''' <param name="filterString">The filter to sort the airways being shown</param>
    ''' <param name="dontSetFilter">True means that form should not set the filter string. This is the case when using column based filters. False otherwise.</param>
    ''' <param name="expandedRows"></param>
    Public Sub BuildSpreadSheet(ByRef spreadSheetColumns As List(Of SpreadSheetColumn), filterString As String, Optional dontSetFilter As Boolean = False, Optional expandedRows As List(Of String) = Nothing)

        ' Checked before the lock and before BeginUpdate, so a missing column list leaves the grid
        ' untouched.
        If spreadSheetColumns Is Nothing Then
            spreadsheetLogger.Log(LogLevel.Error, "No spreadsheet column data.")
            Logging.LogEvent(LogLevel.Error, "No spreadsheet column data.")
            Return
        End If

        ' Lock the spreadsheet lock so that the spreadsheet doesn't get built multiple times.
        SyncLock _buildSpreadsheetLock

            ' Update the object so that we don't update while updating and also so that we don't copy while updating
            SS.BeginUpdate()

            ' Restore the grid layout
            If TheApp.SpreadSheet IsNot Nothing Then
                ' Restored before SetColumns, so the column list passed in is applied over the
                ' saved layout. BeginUpdate and EndUpdate bracket everything in the lock, and any
                ' early exit added here must still reach EndUpdate.
                TheApp.SpreadSheet.RestoreGridControlLayout(gridControl)
            End If

            ' Get the columns of the spreadsheet
            Dim columns = spreadSheetColumns

            ' Add all the columns
            SS.SetColumns(columns)

            'Add the view collection
            gridControl.ViewCollection.Add(gridView)

            'A filter is applied which then calls on the queuing system to draw a computer performing the filter
            If Not dontSetFilter Then
                ' Callers using column-based filters pass dontSetFilter True, so the grid's own
                ' column filters are left as they are.
                Me.SS.FilterSpreadSheet(filterString)
            End If

            ' Do we really want to set things up like this?
            If Me.EditContextMenuItem.Checked AndAlso Me.SheetContextMenu.Items.Contains(Me.CopySelectedContextMenuItem) = False Then

                ' The presence of CopySelectedContextMenuItem stands for all four items, so they
                ' must always be added and removed together. EditMenuItem_Click holds the same
                ' block and must stay in step.
                Me.SheetContextMenu.Items.Add(Me.CopySelectedContextMenuItem)
                Me.SheetContextMenu.Items.Add(Me.ToolStripMenuItem3)
                Me.SheetContextMenu.Items.Add(Me.SelectAllContextMenuItem)
                Me.SheetContextMenu.Items.Add(Me.SelectAirwayContextMenuItem)

            ElseIf Me.EditContextMenuItem.Checked = False AndAlso Me.SheetContextMenu.Items.Contains(Me.CopySelectedContextMenuItem) Then

                Me.SheetContextMenu.Items.Remove(Me.CopySelectedContextMenuItem)
                Me.SheetContextMenu.Items.Remove(Me.ToolStripMenuItem3)
                Me.SheetContextMenu.Items.Remove(Me.SelectAllContextMenuItem)
                Me.SheetContextMenu.Items.Remove(Me.SelectAirwayContextMenuItem)

            End If

            ' Now that the spreadsheet is defined, turn off updates.
            SS.EndUpdate()

            ' Expand the master rows that were recorded as expanded
            If expandedRows IsNot Nothing Then
                For x As Integer = 0 To Me.gridView.RowCount - 1
                    Dim handle As Integer = Me.gridView.GetVisibleRowHandle(x)
                    If handle >= 0 AndAlso expandedRows.Contains(CStr(Me.gridView.GetRowCellValue(handle, "Name"))) Then
                        Me.gridView.SetMasterRowExpanded(handle, True)
                    End If
                Next
            End If

        End SyncLock

    End Sub

#End Region

#Region "Save Spread Sheet"

    ''' <summary>
    ''' Does nothing when TheApp.SpreadSheet is Nothing, and lastSelectionSpot then keeps its old
    ''' value.
    ''' </summary>
    ''' <summary>The RaKey (airway key) of each data row among these row handles.</summary>
    Private Function AirwayKeys(rowHandles As Integer()) As Int32()
        Return rowHandles.Where(Function(h) h >= 0).Select(Function(h) CInt(gridView.GetRowCellValue(h, "RaKey"))).ToArray()
    End Function

    Public Sub SaveStateSpreadsheet(Optional addFanNameAsFilter As Boolean = False, Optional addResistanceNameAsFilter As Boolean = False)

        ' Save the state of the spreadsheet
        If TheApp.SpreadSheet IsNot Nothing Then

            ' Update the object so that we don't update while updating and also so that we don't copy while updating
            SS.BeginUpdate()

            ' save columns in active view
            TheApp.SpreadSheet.SaveGridControlLayout(gridControl)

            ' Get the selected rows
            Dim selectedRows = gridView.GetSelectedRows()

            ' Set the last selection spot to any selected airways
            If selectedRows IsNot Nothing AndAlso selectedRows.Length > 0 Then
                Me.lastSelectionSpot = AirwayKeys(selectedRows)
            End If

            SS.EndUpdate()

        End If

    End Sub

#End Region

#Region "Menu Strip"

    Private Sub SaveSpreadSheetToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub EditMenuItem_Click(sender As Object, e As EventArgs) Handles EditMenuItem.Click

        ' Reads as (EditContextMenuItem Is Nothing) = False, so the block runs only when the item
        ' exists.
        If Me.EditContextMenuItem Is Nothing = False Then
            ' Do we really want to set things up like this?

            'this is what makes the 'edit' checkbox checked in the spreadsheet menu row when you right click in the spreadsheet
            Me.EditContextMenuItem.Checked = Me.EditMenuItem.Checked

            ' Mirrors the block in BuildSpreadSheet. Both use CopySelectedContextMenuItem to tell
            ' whether the four items are present.
            If Me.EditContextMenuItem.Checked AndAlso Me.SheetContextMenu.Items.Contains(Me.CopySelectedContextMenuItem) = False Then

                Me.SheetContextMenu.Items.Add(Me.CopySelectedContextMenuItem)
                Me.SheetContextMenu.Items.Add(Me.ToolStripMenuItem3)
                Me.SheetContextMenu.Items.Add(Me.SelectAllContextMenuItem)
                Me.SheetContextMenu.Items.Add(Me.SelectAirwayContextMenuItem)

            ElseIf Me.EditContextMenuItem.Checked = False AndAlso Me.SheetContextMenu.Items.Contains(Me.CopySelectedContextMenuItem) Then

                Me.SheetContextMenu.Items.Remove(Me.CopySelectedContextMenuItem)
                Me.SheetContextMenu.Items.Remove(Me.ToolStripMenuItem3)
                Me.SheetContextMenu.Items.Remove(Me.SelectAllContextMenuItem)
                Me.SheetContextMenu.Items.Remove(Me.SelectAirwayContextMenuItem)

            End If

        End If


    End Sub
    Private Sub ShowerMenuItem_Click(sender As Object, e As EventArgs)
        ' The Show item is enabled only while at least one grid row is selected.
        If Me.gridView.SelectedRowsCount = 0 Then
            Me.ShowContextMenuItem.Enabled = False
        Else
            Me.ShowContextMenuItem.Enabled = True
        End If
    End Sub

    Private Sub v5CustomizeFormatsOptionsItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub v4FormatSheetOptionsItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub ViewSpreadSheetChoiceClickHandler(sender As Object, e As System.EventArgs)

    End Sub
    Private Sub ContinuousJetFanDataSheetMenuClickHandler(sender As Object, e As System.EventArgs)

    End Sub
#End Region

#Region "Saved Views"

    Private Sub menuSelectAveragedData_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Renames and overwrites the active view rather than adding a separate one. The layout is
    ''' saved in SaveStateSpreadsheet and again here.
    ''' </summary>
    Public Sub NewSavedView(ByVal newName As String)


        ' Get the current spreadsheet config
        SaveStateSpreadsheet()

        ' Save the current spreadsheet state
        TheApp.SpreadSheet.ActiveView.Name = newName
        TheApp.SpreadSheet.ActiveView.FilterString = SS.FilterString.ToString()
        TheApp.SpreadSheet.SaveGridControlLayout(gridControl)

        ' Get the selected rows
        Dim selectedRows As Integer() = gridView.GetSelectedRows()

        ' Set the last selection spot to any selected airways
        If selectedRows IsNot Nothing AndAlso selectedRows.Length > 0 Then
            Me.lastSelectionSpot = AirwayKeys(selectedRows)
        End If

        If TheApp.SpreadSheet.ActiveView.ExpandedRows IsNot Nothing Then
            TheApp.SpreadSheet.ActiveView.ExpandedRows.Clear()
        End If

        ' Get the last exanded rows and put names of these in list
        For i As Integer = 0 To Me.gridView.GetMasterRowExpandedCount() - 1

            ' Get the index of the expanded master row 
            Dim handle As Integer = Me.gridView.GetMasterRowExpandedRowHandle(i)

            ' Get the current row value
            Dim rowValue As String = gridView.GetRowCellValue(handle, "Name")

            ' Save the rows that are expanded for the next time the spreadsheet is opened
            If TheApp.SpreadSheet.ActiveView.ExpandedRows Is Nothing Then
                ' Created on the first expanded row only, so with no expanded rows the list is
                ' left empty or Nothing. Rows are recorded by their Name cell rather than by
                ' handle, and the list is emptied before the names are recorded.
                TheApp.SpreadSheet.ActiveView.ExpandedRows = New List(Of String)()
            End If

            ' Store the rows that are expanded
            TheApp.SpreadSheet.ActiveView.ExpandedRows.Add(rowValue)

        Next


    End Sub

    ''' <summary>
    ''' The filter goes to the view passed in, while the grid layout is saved through
    ''' TheApp.SpreadSheet whatever view is passed.
    ''' </summary>
    Public Sub SaveSpreadSheetView(ByRef spreadsheetView As SpreadSheetSetting)

        ' Save the current spreadsheet state
        SaveStateSpreadsheet()

        ' Save the current spreadsheet state
        spreadsheetView.FilterString = SS.FilterString.ToString()
        TheApp.SpreadSheet.SaveGridControlLayout(gridView.GridControl)

    End Sub

    Public Function GetView(viewName As String) As SpreadSheetSetting

        Dim viewSystem = Me.SS.GetViewSystem()

        Return viewSystem.GetView(viewName)

    End Function

#End Region

#Region "Select All"

    ''' <summary>
    ''' Selects the airways of all spreadsheet lines.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub SelectAll_Airways_Click(sender As Object, e As EventArgs)
        Dim selectedAirways As New List(Of Integer)
        Dim filteredAirwayNum As Integer
        Dim topy As Double
        Dim topx As Double

        'cycle through rows and look for a match
        For x As Integer = 0 To Me.gridView.RowCount - 1

            ' Group rows have negative handles and are skipped, so only data rows are collected.
            Dim handle As Integer = Me.gridView.GetVisibleRowHandle(x)

            If handle >= 0 Then
                'get the value from the grid on this row
                filteredAirwayNum = Me.gridView.GetRowCellValue(handle, "RaKey")

                topy = Me.gridView.GetRowCellValue(handle, "RaUPoint.Y")
                topx = Me.gridView.GetRowCellValue(handle, "RaUPoint.X")

                ' The key is added before the coordinate check, so a row that shows the message is
                ' still selected.
                selectedAirways.Add(filteredAirwayNum)

                ' A negative RaKey, or a coordinate at or below -999999.99, shows the message once
                ' for each such row. Every other row sets ShowAirways again, which is the same as
                ' setting it once.
                If filteredAirwayNum >= 0 AndAlso topy > -999999.99 AndAlso topx > -999999.99 Then

                    'Turn on display airway feature
                    TheApp.SpreadSheet.ActiveView.DataRangeOption = DataRangeOption.ShowAirways

                Else
                    ' If no filteredairWayNum is found or topy or topx is blank
                    MessageBox.Show("Not available for text box fans")
                End If

            End If

        Next

        ' Adds items in array selectedAirways to a global list
        For Each a In selectedAirways
            ' Make sure not to add duplicates
            If Not TheApp.CurrentModel.SelectedAirways.Contains(a) Then
                ' The model selection is not cleared first, so this adds to whatever was already
                ' selected and skips keys already present.
                TheApp.CurrentModel.SelectedAirways.Add(a)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Selects the airways of all spreadsheet lines.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub SelectAllAirways_Click(sender As Object, e As EventArgs) Handles SelectAllAirwaysToolStripMenuItem.Click
        ' Same steps as SelectAll_Airways_Click, so a change to one needs the same change in the
        ' other.
        Dim selectedAirways As New List(Of Integer)
        Dim filteredAirwayNum As Integer
        Dim topy As Double
        Dim topx As Double

        'cycle through rows and look for a match
        For x As Integer = 0 To Me.gridView.RowCount - 1

            Dim handle As Integer = Me.gridView.GetVisibleRowHandle(x)

            If handle >= 0 Then
                'get the value from the grid on this row
                filteredAirwayNum = Me.gridView.GetRowCellValue(handle, "RaKey")

                topy = Me.gridView.GetRowCellValue(handle, "RaUPoint.Y")
                topx = Me.gridView.GetRowCellValue(handle, "RaUPoint.X")

                selectedAirways.Add(filteredAirwayNum)

                If filteredAirwayNum >= 0 AndAlso topy > -999999.99 AndAlso topx > -999999.99 Then

                    'Turn on display airway feature
                    TheApp.SpreadSheet.ActiveView.DataRangeOption = DataRangeOption.ShowAirways

                Else
                    ' If no filteredairWayNum is found or topy or topx is blank
                    MessageBox.Show("Not available for text box fans")
                End If

            End If

        Next

        ' Adds items in array selectedAirways to a global list
        For Each a In selectedAirways
            ' Make sure not to add duplicates
            If Not TheApp.CurrentModel.SelectedAirways.Contains(a) Then
                TheApp.CurrentModel.SelectedAirways.Add(a)
            End If
        Next

    End Sub

#End Region

    ''' <summary>
    ''' Refreshes the spreadsheet data.
    ''' </summary>
    Friend Sub RefreshSpreadsheet()

        ' Returns silently, before anything is logged, when there are no spreadsheet settings or
        ' no active view.
        If TheApp.SpreadSheet Is Nothing OrElse TheApp.SpreadSheet.ActiveView Is Nothing Then
            Return
        End If

        ' Get the information group so that we only send one message out
        Dim information As New List(Of String()) From {
            New String() {"spreadsheet.refresh.review"}
        }

        ' The refresh is logged as a single grouped event.
        Logging.LogEvent(LogLevel.Info, information)

        ' don't repopulate if the spreadsheet if reports are not being displayed.
        If Not TheApp.SpredsheetWindowIsCreated Then
            ' With no spreadsheet window the model data is not restored.
            Logging.LogEvent(LogLevel.Error, "Attempted to re-populate spreadsheet but there is no spreadsheet active.")
            Return
        End If


        ' Reset the data by rehydrating the model database
        VentsimSimulation.RestoreOriginalData()


    End Sub
#Region "System Menu Item List"

    Private Sub ExportToExcelToolStripMenuItem2_Click(sender As Object, e As EventArgs)

    End Sub

#End Region

#Region "Export To DXF"


#End Region

#Region "Column Export"

#End Region

    Private Sub toolStripSeparator5_Click(sender As Object, e As EventArgs)

    End Sub

#Region "FilterSpreadSheet"

#End Region


#Region "FindInFile - SearchText"

    Private Sub NewSavedView_Click(sender As Object, e As EventArgs)


    End Sub


    ''' <summary>
    ''' Saves the current layout and selection through SaveStateSpreadsheet into the active view.
    ''' </summary>
    Private Sub SaveSavedView_Click(sender As Object, e As EventArgs) Handles btnSaveSavedView.Click

        'save the filter system so that the saved view can  remainsthe same next time it is opened
        SaveStateSpreadsheet()

    End Sub

    Private Sub DeleteSavedView_Click(sender As Object, e As EventArgs)

    End Sub
#End Region

#Region "Define Select All"
    Private Sub SelectAllToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

#End Region

#Region "Spreadsheet Right Mouse Menu"

    Private Sub MouseDownHandler(sender As Object, e As MouseEventArgs)

    End Sub
    Private Sub ColumnMoved(column As GridColumn)


    End Sub
    Private Sub gridView_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub
    Private Sub gridView_KeyUp(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub contextMenuStrip_Opening(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CopyImageToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

#End Region


End Class 'SpreadSheet
