' Stands in for DevExpress.XtraTreeList.Nodes.TreeListNode: a node of a tree list holding one value
' per column, here a Windows Forms TreeNode whose text shows those values. A value is addressed by
' column index, field name or column; a field no column shows is kept by name.
Imports DevExpress.XtraTreeList.Columns

Namespace DevExpress.XtraTreeList.Nodes

    Public Class TreeListNode
        Inherits TreeNode

        Private ReadOnly _values As New List(Of Object)
        Private ReadOnly _fields As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub New()
        End Sub

        ''' <summary>The data object the node was made from or keeps, or Nothing for a node of plain values.</summary>
        Friend Property DataRecord As Object

        Public ReadOnly Property TreeList As TreeList
            Get
                Return TryCast(TreeView, TreeList)
            End Get
        End Property

        Public ReadOnly Property ParentNode As TreeListNode
            Get
                Return TryCast(Parent, TreeListNode)
            End Get
        End Property

        ''' <summary>True while the node is in a tree list.</summary>
        Public ReadOnly Property Visible As Boolean
            Get
                Return TreeView IsNot Nothing
            End Get
        End Property

        Default Public Property Item(column As Object) As Object
            Get
                Return GetValue(column)
            End Get
            Set(value As Object)
                SetValue(column, value)
            End Set
        End Property

        ''' <summary>The value in a column given by index, field name or TreeListColumn.</summary>
        Public Function GetValue(column As Object) As Object
            Dim index = IndexOf(column)
            If index >= 0 AndAlso index < _values.Count AndAlso _values(index) IsNot Nothing Then Return _values(index)
            ' A value set by field name before the node was in a tree list is kept by name.
            Dim fieldName = If(FieldNameOf(column), ColumnFieldName(index))
            If fieldName Is Nothing Then Return Nothing
            If _fields.ContainsKey(fieldName) Then Return _fields(fieldName)
            Return ReadRecordField(DataRecord, fieldName)
        End Function

        Public Sub SetValue(column As Object, value As Object)
            Dim index = IndexOf(column)
            If index >= 0 Then
                While _values.Count <= index
                    _values.Add(Nothing)
                End While
                _values(index) = value
            Else
                Dim fieldName = FieldNameOf(column)
                If fieldName Is Nothing Then Throw New ArgumentException("No column is named by " & If(column, "Nothing").ToString() & ".", NameOf(column))
                _fields(fieldName) = value
            End If
            TreeList?.RefreshNode(Me)
        End Sub

        ''' <summary>Sets the values in column order.</summary>
        Friend Sub SetValues(values As IEnumerable(Of Object))
            _values.Clear()
            _values.AddRange(values)
        End Sub

        ''' <summary>The position of the column's value, or -1 for a field no column shows.</summary>
        Private Function IndexOf(column As Object) As Integer
            If TypeOf column Is Integer OrElse TypeOf column Is Short OrElse TypeOf column Is Long Then Return CInt(column)
            Dim listColumn = TryCast(column, TreeListColumn)
            If listColumn IsNot Nothing Then Return listColumn.AbsoluteIndex
            Dim fieldName = TryCast(column, String)
            If fieldName IsNot Nothing AndAlso TreeList IsNot Nothing Then
                Dim found = TreeList.Columns.ColumnByFieldName(fieldName)
                If found IsNot Nothing Then Return found.AbsoluteIndex
            End If
            Return -1
        End Function

        Private Function ColumnFieldName(index As Integer) As String
            If index < 0 OrElse TreeList Is Nothing OrElse index >= TreeList.Columns.Count Then Return Nothing
            Return TreeList.Columns(index).FieldName
        End Function

        Private Shared Function FieldNameOf(column As Object) As String
            Dim listColumn = TryCast(column, TreeListColumn)
            If listColumn IsNot Nothing Then Return listColumn.FieldName
            Return TryCast(column, String)
        End Function

        Friend Shared Function ReadRecordField(record As Object, fieldName As String) As Object
            If record Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Dim rowView = TryCast(record, DataRowView)
            If rowView IsNot Nothing Then
                If rowView.Row.Table.Columns.Contains(fieldName) Then Return rowView(fieldName)
                Return Nothing
            End If
            Dim field = System.ComponentModel.TypeDescriptor.GetProperties(record).Find(fieldName, True)
            If field Is Nothing Then Return Nothing
            Return field.GetValue(record)
        End Function

        ''' <summary>The values shown as the node's text: those of the visible columns, or all.</summary>
        Friend Function DisplayText(columns As TreeListColumnCollection) As String
            Dim shown As New List(Of String)
            If columns.Count = 0 Then
                For Each value In _values
                    shown.Add(If(value Is Nothing, "", value.ToString()))
                Next
            Else
                For Each column In columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex))
                    Dim value = GetValue(column)
                    shown.Add(If(value Is Nothing, "", value.ToString()))
                Next
            End If
            Return String.Join(" | ", shown)
        End Function
    End Class

End Namespace
