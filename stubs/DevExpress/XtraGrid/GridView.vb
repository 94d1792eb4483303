' Stands in for DevExpress.XtraGrid.Views.Grid.GridView: the table view of a GridControl. Its
' columns are DataGridView columns of the grid; a row handle is the index of a grid row, and the
' new-item row holds entered values until UpdateCurrentRow adds them to the data. Values of fields
' no column shows (such as "Point.X") are read from the row's data object.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsView
        ''' <summary>The grid groups no rows, so the group panel is never shown.</summary>
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class GridOptionsBehavior
        Private ReadOnly _view As GridView
        Private _copyWithHeaders As Boolean = True

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Public Property CopyToClipboardWithColumnHeaders As Boolean
            Get
                Return _copyWithHeaders
            End Get
            Set(value As Boolean)
                _copyWithHeaders = value
                _view.ApplyOptions()
            End Set
        End Property
    End Class

    Public Class GridOptionsCustomization
        ''' <summary>
        ''' This stub only stores these flags and acts on none of them, unlike DevExpress, where
        ''' turning off AllowFilter or AllowGroup stops users from filtering or grouping by columns.
        ''' </summary>
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property ShowBandsInCustomizationForm As Boolean = True
    End Class

    Public Class GridView
        Inherits BaseView

        Private _grid As GridControl
        Private ReadOnly _columns As GridColumnCollection
        Private ReadOnly _optionsView As New GridOptionsView()
        Private ReadOnly _optionsBehavior As GridOptionsBehavior
        Private ReadOnly _optionsCustomization As New GridOptionsCustomization()
        ''' <summary>Values entered in the new-item row, by field name; Nothing when none.</summary>
        Private _newRow As Dictionary(Of String, Object)
        Private _newRowFocused As Boolean
        Private _settingValue As Boolean

        Public Event CustomDrawCell As EventHandler(Of RowCellCustomDrawEventArgs)
        Public Event CustomDrawRowIndicator As EventHandler(Of RowIndicatorCustomDrawEventArgs)
        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler

        Public Sub New()
            _columns = New GridColumnCollection(Me)
            _optionsBehavior = New GridOptionsBehavior(Me)
        End Sub

        Public Overrides Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If value Is _grid Then Return
                If _grid IsNot Nothing Then DetachGrid()
                _grid = value
                If _grid Is Nothing Then Return
                AttachGrid()
                If _grid.MainView Is Nothing Then _grid.MainView = Me
            End Set
        End Property

        Public Overrides ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property OptionsView As GridOptionsView
            Get
                Return _optionsView
            End Get
        End Property

        Public ReadOnly Property OptionsBehavior As GridOptionsBehavior
            Get
                Return _optionsBehavior
            End Get
        End Property

        Public ReadOnly Property OptionsCustomization As GridOptionsCustomization
            Get
                Return _optionsCustomization
            End Get
        End Property

#Region "Grid and columns"

        Private Sub AttachGrid()
            For Each column In _columns
                AddGridColumn(column)
            Next
            RenumberVisibleColumns(Nothing)
            ApplyOptions()
            AddHandler _grid.CellFormatting, AddressOf OnCellFormatting
            AddHandler _grid.RowPrePaint, AddressOf OnRowPrePaint
            AddHandler _grid.CellValueChanged, AddressOf OnGridCellValueChanged
            AddHandler _grid.CellBeginEdit, AddressOf OnCellBeginEdit
            AddHandler _grid.KeyDown, AddressOf OnGridKeyDown
            AddHandler _grid.KeyUp, AddressOf OnGridKeyUp
        End Sub

        Private Sub DetachGrid()
            RemoveHandler _grid.CellFormatting, AddressOf OnCellFormatting
            RemoveHandler _grid.RowPrePaint, AddressOf OnRowPrePaint
            RemoveHandler _grid.CellValueChanged, AddressOf OnGridCellValueChanged
            RemoveHandler _grid.CellBeginEdit, AddressOf OnCellBeginEdit
            RemoveHandler _grid.KeyDown, AddressOf OnGridKeyDown
            RemoveHandler _grid.KeyUp, AddressOf OnGridKeyUp
            For Each column In _columns
                If column.GridViewColumn IsNot Nothing Then _grid.Columns.Remove(column.GridViewColumn)
                column.GridViewColumn = Nothing
            Next
        End Sub

        Private Sub AddGridColumn(column As GridColumn)
            Dim gridColumn = column.CreateGridViewColumn()
            column.GridViewColumn = gridColumn
            _grid.Columns.Add(gridColumn)
        End Sub

        Friend Overrides Sub OnColumnAdded(column As GridColumn)
            If _grid IsNot Nothing Then AddGridColumn(column)
            RenumberVisibleColumns(Nothing)
        End Sub

        Friend Overrides Sub OnColumnRemoved(column As GridColumn)
            If _grid IsNot Nothing AndAlso column.GridViewColumn IsNot Nothing Then
                _grid.Columns.Remove(column.GridViewColumn)
            End If
            column.GridViewColumn = Nothing
            RenumberVisibleColumns(Nothing)
        End Sub

        Friend Overrides Sub RecreateGridColumn(column As GridColumn)
            If _grid Is Nothing OrElse column.GridViewColumn Is Nothing Then Return
            Dim index = column.GridViewColumn.Index
            _grid.Columns.RemoveAt(index)
            Dim gridColumn = column.CreateGridViewColumn()
            column.GridViewColumn = gridColumn
            _grid.Columns.Insert(index, gridColumn)
            RenumberVisibleColumns(Nothing)
        End Sub

        ''' <summary>
        ''' Numbers the visible columns 0, 1, 2... in the order of their visible indices (the
        ''' changed column goes before another with the same index) and orders the grid's
        ''' columns to match, hidden ones last.
        ''' </summary>
        Friend Overrides Sub RenumberVisibleColumns(changed As GridColumn)
            Dim visible = _columns.Where(Function(c) c.VisibleIndex >= 0).
                Select(Function(c, i) New With {.Column = c, .Order = i}).
                OrderBy(Function(x) x.Column.VisibleIndex).
                ThenBy(Function(x) If(x.Column Is changed, 0, 1)).
                ThenBy(Function(x) x.Order).
                Select(Function(x) x.Column).ToList()
            For i = 0 To visible.Count - 1
                visible(i).SetVisibleIndexInternal(i)
            Next
            For Each column In _columns
                column.ApplyToGridColumn()
            Next
            If _grid Is Nothing Then Return
            Dim ordered = visible.Concat(_columns.Where(Function(c) c.VisibleIndex < 0)).ToList()
            For i = 0 To ordered.Count - 1
                If ordered(i).GridViewColumn IsNot Nothing Then ordered(i).GridViewColumn.DisplayIndex = i
            Next
        End Sub

        Friend Sub ApplyOptions()
            If _grid Is Nothing Then Return
            _grid.ClipboardCopyMode = If(_optionsBehavior.CopyToClipboardWithColumnHeaders,
                                         DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText,
                                         DataGridViewClipboardCopyMode.EnableWithoutHeaderText)
        End Sub

        Friend Overrides Sub OnDataSourceChanged()
            If _columns.Count = 0 Then PopulateColumns()
        End Sub

        ''' <summary>Replaces the columns by one visible column for each field of the data source.</summary>
        Public Sub PopulateColumns()
            ' Mono's DataGridView fails to move its current cell off a column being removed.
            If _grid IsNot Nothing Then _grid.CurrentCell = Nothing
            _columns.Clear()
            If _grid Is Nothing OrElse _grid.DataSource Is Nothing Then Return
            For Each field As PropertyDescriptor In ItemFields(DataList())
                Dim column As New GridColumn() With {.FieldName = field.Name, .Caption = field.DisplayName, .Name = "col" & field.Name}
                column.Visible = True
                _columns.Add(column)
            Next
        End Sub

        Private Function ColumnOf(gridColumnIndex As Integer) As GridColumn
            If _grid Is Nothing OrElse gridColumnIndex < 0 OrElse gridColumnIndex >= _grid.Columns.Count Then Return Nothing
            Return TryCast(_grid.Columns(gridColumnIndex).Tag, GridColumn)
        End Function

#End Region

#Region "Rows and values"

        ''' <summary>Number of data rows.</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                If _grid Is Nothing Then Return 0
                ' This counts every grid row, hidden ones included, leaving out only the
                ' DataGridView's own add row. A DevExpress GridView counts only the rows the view
                ' currently shows, for example after filtering.
                Return _grid.Rows.Count - If(_grid.AllowUserToAddRows, 1, 0)
            End Get
        End Property

        ''' <summary>The row being edited: a row index, or the new-item row after AddNewRow.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                If _newRowFocused Then Return XtraGrid.GridControl.NewItemRowHandle
                If _grid Is Nothing OrElse _grid.CurrentCell Is Nothing Then Return XtraGrid.GridControl.InvalidRowHandle
                Return _grid.CurrentCell.RowIndex
            End Get
            Set(value As Integer)
                If value = XtraGrid.GridControl.NewItemRowHandle Then
                    _newRowFocused = True
                    Return
                End If
                _newRowFocused = False
                If Not IsDataRow(value) Then Return
                Dim cell = _grid.Rows(value).Cells.Cast(Of DataGridViewCell)().FirstOrDefault(Function(c) c.Visible)
                If cell IsNot Nothing Then _grid.CurrentCell = cell
            End Set
        End Property

        Private Function IsDataRow(rowHandle As Integer) As Boolean
            Return _grid IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        ''' <summary>The handle of the row shown at the visible position, or InvalidRowHandle.</summary>
        Public Function GetVisibleRowHandle(rowVisibleIndex As Integer) As Integer
            If _grid Is Nothing OrElse rowVisibleIndex < 0 Then Return XtraGrid.GridControl.InvalidRowHandle
            Dim position = 0
            For i = 0 To RowCount - 1
                If Not _grid.Rows(i).Visible Then Continue For
                If position = rowVisibleIndex Then Return i
                position += 1
            Next
            Return XtraGrid.GridControl.InvalidRowHandle
        End Function

        ''' <summary>Handles of the selected rows in ascending order.</summary>
        Public Function GetSelectedRows() As Integer()
            If _grid Is Nothing Then Return New Integer() {}
            Dim rows As New SortedSet(Of Integer)
            For Each row As DataGridViewRow In _grid.SelectedRows
                If IsDataRow(row.Index) Then rows.Add(row.Index)
            Next
            For Each cell As DataGridViewCell In _grid.SelectedCells
                If IsDataRow(cell.RowIndex) Then rows.Add(cell.RowIndex)
            Next
            Return rows.ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        ''' <summary>This view has no detail views, so no master row is ever expanded.</summary>
        Public Function GetMasterRowExpandedCount() As Integer
            Return 0
        End Function

        ''' <summary>The handle of the index-th expanded master row; there are none.</summary>
        Public Function GetMasterRowExpandedRowHandle(index As Integer) As Integer
            Return XtraGrid.GridControl.InvalidRowHandle
        End Function

        ''' <summary>This view has no detail views, so no master row is expanded.</summary>
        Public Sub SetMasterRowExpanded(rowHandle As Integer, expand As Boolean)
        End Sub

        ''' <summary>The view groups no rows, so there is no group row to expand.</summary>
        Public Sub ExpandAllGroups()
        End Sub

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim column = _columns.ColumnByFieldName(fieldName)
            If column IsNot Nothing Then Return GetRowCellValue(rowHandle, column)
            If rowHandle = XtraGrid.GridControl.NewItemRowHandle Then Return NewRowValue(fieldName)
            If Not IsDataRow(rowHandle) Then Return Nothing
            Return ReadField(_grid.Rows(rowHandle).DataBoundItem, fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            If rowHandle = XtraGrid.GridControl.NewItemRowHandle Then Return NewRowValue(column.FieldName)
            If Not IsDataRow(rowHandle) Then Return Nothing
            Dim row = _grid.Rows(rowHandle)
            Dim gridColumn = column.GridViewColumn
            If gridColumn IsNot Nothing AndAlso (gridColumn.IsDataBound OrElse row.DataBoundItem Is Nothing) Then
                Return row.Cells(gridColumn.Index).Value
            End If
            Return ReadField(row.DataBoundItem, column.FieldName)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim column = _columns.ColumnByFieldName(fieldName)
            If column IsNot Nothing Then
                SetRowCellValue(rowHandle, column, value)
            ElseIf rowHandle = XtraGrid.GridControl.NewItemRowHandle Then
                If _newRow Is Nothing Then _newRow = New Dictionary(Of String, Object)
                _newRow(fieldName) = value
            ElseIf IsDataRow(rowHandle) Then
                WriteField(_grid.Rows(rowHandle).DataBoundItem, fieldName, value)
                _grid.InvalidateRow(rowHandle)
            End If
        End Sub

        ''' <summary>Writes a cell; a Nothing column is ignored.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            If rowHandle = XtraGrid.GridControl.NewItemRowHandle Then
                If _newRow Is Nothing Then _newRow = New Dictionary(Of String, Object)
                _newRow(column.FieldName) = value
                RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
                Return
            End If
            If Not IsDataRow(rowHandle) Then Return
            Dim row = _grid.Rows(rowHandle)
            Dim gridColumn = column.GridViewColumn
            If gridColumn IsNot Nothing AndAlso (gridColumn.IsDataBound OrElse row.DataBoundItem Is Nothing) Then
                _settingValue = True
                Try
                    row.Cells(gridColumn.Index).Value = value
                Finally
                    _settingValue = False
                End Try
            Else
                WriteField(row.DataBoundItem, column.FieldName, value)
                _grid.InvalidateRow(rowHandle)
            End If
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        ''' <summary>Starts a new-item row and focuses it; its values go in by SetRowCellValue.</summary>
        Public Sub AddNewRow()
            _newRow = New Dictionary(Of String, Object)
            _newRowFocused = True
        End Sub

        ''' <summary>
        ''' Adds the values entered in the focused new-item row to the data as a new row, or
        ''' commits the edit of the focused data row.
        ''' </summary>
        Public Sub UpdateCurrentRow()
            If _grid Is Nothing Then Return
            If Not _newRowFocused Then
                _grid.EndEdit()
                Return
            End If
            If _newRow Is Nothing Then Return
            Dim values = _newRow
            _newRow = Nothing
            If _grid.DataSource Is Nothing Then
                Dim index = _grid.Rows.Add()
                For Each column In _columns
                    If column.GridViewColumn IsNot Nothing AndAlso values.ContainsKey(column.FieldName) Then
                        _grid.Rows(index).Cells(column.GridViewColumn.Index).Value = values(column.FieldName)
                    End If
                Next
                Return
            End If
            Dim list = DataList()
            If TypeOf list Is DataView Then
                Dim table = DirectCast(list, DataView).Table
                Dim row = table.NewRow()
                For Each pair In values
                    If table.Columns.Contains(pair.Key) Then row(pair.Key) = If(pair.Value, DBNull.Value)
                Next
                table.Rows.Add(row)
            ElseIf TypeOf list Is IList Then
                Dim item = Activator.CreateInstance(ItemType(DirectCast(list, IList)))
                For Each pair In values
                    WriteField(item, pair.Key, pair.Value)
                Next
                DirectCast(list, IList).Add(item)
                Dim manager = TryCast(_grid.BindingContext?(_grid.DataSource, _grid.DataMember), CurrencyManager)
                manager?.Refresh()
            Else
                Throw New NotSupportedException("The grid's data source takes no new rows.")
            End If
        End Sub

        ''' <summary>The list the grid shows: its data source, or the list or table the source holds.</summary>
        Private Function DataList() As Object
            Dim source = _grid.DataSource
            If TypeOf source Is BindingSource Then source = DirectCast(source, BindingSource).List
            Dim dataSet = TryCast(source, DataSet)
            If dataSet IsNot Nothing Then
                If dataSet.Tables.Count = 0 Then Return Nothing
                source = If(_grid.DataMember <> "" AndAlso dataSet.Tables.Contains(_grid.DataMember), dataSet.Tables(_grid.DataMember), dataSet.Tables(0))
            End If
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable).DefaultView
            If TypeOf source Is IListSource Then Return DirectCast(source, IListSource).GetList()
            Return source
        End Function

        ''' <summary>The type of the list's items, from its generic item type or its first item.</summary>
        Private Shared Function ItemType(list As IList) As Type
            For Each face In list.GetType().GetInterfaces()
                If face.IsGenericType AndAlso face.GetGenericTypeDefinition() Is GetType(IList(Of )) Then Return face.GetGenericArguments()(0)
            Next
            If list.Count > 0 AndAlso list(0) IsNot Nothing Then Return list(0).GetType()
            Return GetType(Object)
        End Function

        ''' <summary>The fields of the list's items.</summary>
        Private Shared Function ItemFields(list As Object) As PropertyDescriptorCollection
            If TypeOf list Is ITypedList Then Return DirectCast(list, ITypedList).GetItemProperties(Nothing)
            If TypeOf list Is IList Then Return TypeDescriptor.GetProperties(ItemType(DirectCast(list, IList)))
            Return New PropertyDescriptorCollection(Nothing)
        End Function

        Private Function NewRowValue(fieldName As String) As Object
            If _newRow Is Nothing OrElse Not _newRow.ContainsKey(fieldName) Then Return Nothing
            Return _newRow(fieldName)
        End Function

        ''' <summary>Reads a field of a row's data object; a dotted name follows nested properties.</summary>
        Private Shared Function ReadField(item As Object, fieldName As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Dim rowView = TryCast(item, DataRowView)
            If rowView IsNot Nothing Then
                If rowView.Row.Table.Columns.Contains(fieldName) Then Return rowView(fieldName)
                Return Nothing
            End If
            Dim value = item
            For Each part In fieldName.Split("."c)
                If value Is Nothing Then Return Nothing
                Dim field = TypeDescriptor.GetProperties(value).Find(part, True)
                If field Is Nothing Then Return Nothing
                value = field.GetValue(value)
            Next
            Return value
        End Function

        Private Shared Sub WriteField(item As Object, fieldName As String, value As Object)
            If item Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return
            Dim rowView = TryCast(item, DataRowView)
            If rowView IsNot Nothing Then
                If rowView.Row.Table.Columns.Contains(fieldName) Then rowView(fieldName) = If(value, DBNull.Value)
                Return
            End If
            Dim parts = fieldName.Split("."c)
            Dim owner = item
            For i = 0 To parts.Length - 2
                Dim field = TypeDescriptor.GetProperties(owner).Find(parts(i), True)
                If field Is Nothing Then Return
                owner = field.GetValue(owner)
                If owner Is Nothing Then Return
            Next
            Dim target = TypeDescriptor.GetProperties(owner).Find(parts(parts.Length - 1), True)
            If target Is Nothing OrElse target.IsReadOnly Then Return
            Dim converted = value
            If value IsNot Nothing AndAlso Not target.PropertyType.IsInstanceOfType(value) Then
                converted = Convert.ChangeType(value, If(Nullable.GetUnderlyingType(target.PropertyType), target.PropertyType))
            End If
            target.SetValue(owner, converted)
        End Sub

#End Region

#Region "Grid events"

        Private Function IsMain() As Boolean
            Return _grid IsNot Nothing AndAlso _grid.MainView Is Me
        End Function

        Private Sub OnCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If Not IsMain() OrElse e.RowIndex < 0 Then Return
            Dim column = ColumnOf(e.ColumnIndex)
            If column Is Nothing Then Return
            Dim row = _grid.Rows(e.RowIndex)
            If Not column.GridViewColumn.IsDataBound AndAlso row.DataBoundItem IsNot Nothing Then
                ' A field the grid cannot bind (a nested "A.B" name) is read from the data object.
                Dim fieldValue = ReadField(row.DataBoundItem, column.FieldName)
                If fieldValue IsNot Nothing Then
                    e.Value = fieldValue.ToString()
                    e.FormattingApplied = True
                End If
            End If
            Dim cellValue = GetRowCellValue(e.RowIndex, column)
            Dim drawArgs As New RowCellCustomDrawEventArgs(e.RowIndex, column, cellValue, New AppearanceObject())
            ' The event is raised while the cell is being formatted, not while it is painted. Its
            ' arguments have no Graphics, bounds or Handled flag, so a handler cannot draw the
            ' cell itself as it can in DevExpress. Only the appearance and the DisplayText a
            ' handler sets are used.
            RaiseEvent CustomDrawCell(Me, drawArgs)
            drawArgs.Appearance.ApplyTo(e.CellStyle)
            If drawArgs.DisplayText IsNot Nothing Then
                e.Value = drawArgs.DisplayText
                e.FormattingApplied = True
            End If
        End Sub

        Private Sub OnRowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs)
            If Not IsMain() OrElse e.RowIndex < 0 OrElse Not _grid.RowHeadersVisible Then Return
            Dim args As New RowIndicatorCustomDrawEventArgs(e.RowIndex, New IndicatorObjectInfoArgs(True), New AppearanceObject())
            RaiseEvent CustomDrawRowIndicator(Me, args)
            Dim style = _grid.Rows(e.RowIndex).HeaderCell.Style
            ' Only the fore and back colors a handler sets reach the row header cell. In
            ' DevExpress a handler can also paint the indicator or set e.Info.DisplayText, for
            ' example to number the rows, and this stub's arguments have no such members.
            If args.Appearance.Options.UseForeColor AndAlso style.ForeColor <> args.Appearance.ForeColor Then style.ForeColor = args.Appearance.ForeColor
            If args.Appearance.Options.UseBackColor AndAlso style.BackColor <> args.Appearance.BackColor Then style.BackColor = args.Appearance.BackColor
        End Sub

        Private Sub OnGridCellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If _settingValue OrElse Not IsMain() OrElse e.RowIndex < 0 Then Return
            Dim column = ColumnOf(e.ColumnIndex)
            If column Is Nothing Then Return
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, column, _grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
        End Sub

        Private Sub OnCellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            If Not IsMain() Then Return
            Dim column = ColumnOf(e.ColumnIndex)
            ' Here the cell can still become the current cell; only its editing is cancelled. In
            ' DevExpress, AllowFocus set to False keeps focus off the column's cells altogether.
            If column IsNot Nothing AndAlso Not column.OptionsColumn.AllowFocus Then e.Cancel = True
        End Sub

        Private Sub OnGridKeyDown(sender As Object, e As KeyEventArgs)
            If IsMain() Then RaiseEvent KeyDown(Me, e)
        End Sub

        Private Sub OnGridKeyUp(sender As Object, e As KeyEventArgs)
            If IsMain() Then RaiseEvent KeyUp(Me, e)
        End Sub

#End Region

    End Class

End Namespace
