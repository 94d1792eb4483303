' Stands in for DevExpress.XtraGrid.Columns.GridColumn and GridColumnCollection: a column of a grid
' view bound to the data field FieldName, here backed by a DataGridViewColumn of the view's grid
' (a check box column when its in-place editor is a check edit, a text column otherwise). A new
' column is hidden (VisibleIndex -1) until Visible or VisibleIndex shows it.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Private ReadOnly _owner As GridColumn
        Private _readOnly As Boolean
        Private _allowEdit As Boolean = True
        Private _allowFocus As Boolean = True

        Friend Sub New(owner As GridColumn)
            _owner = owner
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                _owner.ApplyToGridColumn()
            End Set
        End Property

        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value
                _owner.ApplyToGridColumn()
            End Set
        End Property

        ''' <summary>False lets the cells of the column be read but not edited or tabbed into.</summary>
        Public Property AllowFocus As Boolean
            Get
                Return _allowFocus
            End Get
            Set(value As Boolean)
                ' In this stub ApplyToGridColumn reads ReadOnly and AllowEdit but never this
                ' value, so it has no effect on the grid, unlike DevExpress, where false keeps the
                ' column's cells from taking the focus.
                _allowFocus = value
                _owner.ApplyToGridColumn()
            End Set
        End Property
    End Class

    Public Class GridColumn
        Inherits Component

        ''' <summary>Stands for "after the last visible column" until the view numbers the columns.</summary>
        Friend Const VisibleAtEnd As Integer = Integer.MaxValue \ 2

        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _minWidth As Integer = 20
        Private _maxWidth As Integer
        Private _columnEdit As RepositoryItem
        Private ReadOnly _optionsColumn As OptionsColumn
        Private ReadOnly _appearanceCell As New AppearanceObject()
        Private _view As BaseView
        Private _gridColumn As DataGridViewColumn

        Public Sub New()
            _optionsColumn = New OptionsColumn(Me)
            AddHandler _appearanceCell.Changed, Sub(s, e) ApplyToGridColumn()
        End Sub

        Public Property Name As String = ""

        ''' <summary>The header text; when empty the field name is shown.</summary>
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                ApplyToGridColumn()
            End Set
        End Property

        ''' <summary>The data field (property or table column) the column shows.</summary>
        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                ApplyToGridColumn()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                _visibleIndex = If(value, VisibleAtEnd, -1)
                OnVisibleIndexChanged()
            End Set
        End Property

        ''' <summary>Position among the visible columns; -1 hides the column.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = If(value < 0, -1, value)
                OnVisibleIndexChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                If _gridColumn IsNot Nothing Then Return _gridColumn.Width
                Return _width
            End Get
            Set(value As Integer)
                _width = Math.Max(_minWidth, If(_maxWidth > 0, Math.Min(_maxWidth, value), value))
                ApplyWidth()
            End Set
        End Property

        Public Property MinWidth As Integer
            Get
                Return _minWidth
            End Get
            Set(value As Integer)
                _minWidth = Math.Max(2, value)
                If _width < _minWidth Then _width = _minWidth
                ApplyWidth()
            End Set
        End Property

        ''' <summary>Largest width the column may take; 0 sets no limit.</summary>
        Public Property MaxWidth As Integer
            Get
                Return _maxWidth
            End Get
            Set(value As Integer)
                _maxWidth = Math.Max(0, value)
                If _maxWidth > 0 AndAlso _width > _maxWidth Then _width = _maxWidth
                ApplyWidth()
            End Set
        End Property

        ''' <summary>The in-place editor of the cells; a check edit makes them check boxes.</summary>
        Public Property ColumnEdit As RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As RepositoryItem)
                Dim wasCheck = TypeOf _columnEdit Is RepositoryItemCheckEdit
                _columnEdit = value
                If wasCheck <> (TypeOf value Is RepositoryItemCheckEdit) AndAlso _view IsNot Nothing Then
                    _view.RecreateGridColumn(Me)
                Else
                    ApplyToGridColumn()
                End If
            End Set
        End Property

        Public ReadOnly Property OptionsColumn As OptionsColumn
            Get
                Return _optionsColumn
            End Get
        End Property

        Public ReadOnly Property AppearanceCell As AppearanceObject
            Get
                Return _appearanceCell
            End Get
        End Property

        Friend Property OwnerView As BaseView
            Get
                Return _view
            End Get
            Set(value As BaseView)
                _view = value
            End Set
        End Property

        ''' <summary>The DataGridViewColumn showing this column, once the view has a grid.</summary>
        Friend Property GridViewColumn As DataGridViewColumn
            Get
                Return _gridColumn
            End Get
            Set(value As DataGridViewColumn)
                _gridColumn = value
                ApplyToGridColumn()
                ApplyWidth()
            End Set
        End Property

        ''' <summary>Sets the raw visible index without renumbering (used by the view).</summary>
        Friend Sub SetVisibleIndexInternal(value As Integer)
            _visibleIndex = value
        End Sub

        Friend Function CreateGridViewColumn() As DataGridViewColumn
            If TypeOf _columnEdit Is RepositoryItemCheckEdit Then Return New DataGridViewCheckBoxColumn()
            Return New DataGridViewTextBoxColumn()
        End Function

        Private Sub OnVisibleIndexChanged()
            If _view IsNot Nothing Then
                _view.RenumberVisibleColumns(Me)
            Else
                ApplyToGridColumn()
            End If
        End Sub

        Friend Sub ApplyToGridColumn()
            Dim column = _gridColumn
            If column Is Nothing Then Return
            column.Name = If(_fieldName <> "", _fieldName, Name)
            column.DataPropertyName = _fieldName
            column.HeaderText = If(_caption <> "", _caption, _fieldName)
            column.ReadOnly = _optionsColumn.ReadOnly OrElse Not _optionsColumn.AllowEdit OrElse
                              (_columnEdit IsNot Nothing AndAlso _columnEdit.ReadOnly)
            column.Visible = (_visibleIndex >= 0)
            column.Tag = Me
            _appearanceCell.ApplyTo(column.DefaultCellStyle)
        End Sub

        ''' <summary>Gives the grid column the set width; a width the user drags stays until then.</summary>
        Private Sub ApplyWidth()
            If _gridColumn Is Nothing Then Return
            _gridColumn.MinimumWidth = _minWidth
            _gridColumn.Width = _width
        End Sub

        Public Overrides Function ToString() As String
            Return If(_caption <> "", _caption, _fieldName)
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly _view As BaseView

        Friend Sub New(view As BaseView)
            _view = view
        End Sub

        ''' <summary>The column at the index, or Nothing when there is none there.</summary>
        Default Public Overloads ReadOnly Property Item(index As Integer) As GridColumn
            Get
                If index < 0 OrElse index >= Count Then Return Nothing
                Return Items(index)
            End Get
        End Property

        ''' <summary>The column showing the field, or Nothing when no column shows it.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each column In Items
                If String.Equals(column.FieldName, fieldName, StringComparison.Ordinal) Then Return column
            Next
            For Each column In Items
                If String.Equals(column.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return column
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each column In columns
                Add(column)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, column As GridColumn)
            If column Is Nothing Then Throw New ArgumentNullException(NameOf(column))
            If column.OwnerView IsNot Nothing AndAlso column.OwnerView IsNot _view Then
                column.OwnerView.Columns.Remove(column)
            End If
            MyBase.InsertItem(index, column)
            column.OwnerView = _view
            _view.OnColumnAdded(column)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim column = Items(index)
            MyBase.RemoveItem(index)
            column.OwnerView = Nothing
            _view.OnColumnRemoved(column)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, column As GridColumn)
            RemoveItem(index)
            InsertItem(index, column)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each column In Items.ToList()
                column.OwnerView = Nothing
                _view.OnColumnRemoved(column)
            Next
            MyBase.ClearItems()
        End Sub
    End Class

End Namespace
