' Stands in for DevExpress.XtraTreeList.Columns.TreeListColumn and its collection: a column of a
' tree list, naming the data field whose value each node shows in it.
Imports DevExpress.Utils
Imports System.ComponentModel

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
        Inherits Component

        Private _owner As TreeListColumnCollection

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        ''' <summary>
        ''' Visible and VisibleIndex do not affect each other here, so a column whose VisibleIndex
        ''' is -1 still counts as visible. In DevExpress, a VisibleIndex of -1 hides the column, and
        ''' Visible follows it.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public Property VisibleIndex As Integer = -1

        ''' <summary>Position of the column in the tree list's Columns, or -1.</summary>
        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If _owner Is Nothing Then Return -1
                Return _owner.IndexOf(Me)
            End Get
        End Property

        Friend Property Owner As TreeListColumnCollection
            Get
                Return _owner
            End Get
            Set(value As TreeListColumnCollection)
                _owner = value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return If(Caption <> "", Caption, FieldName)
        End Function
    End Class

    Public Class TreeListColumnCollection
        Inherits ChangeNotifyingCollection(Of TreeListColumn)

        Public Function ColumnByFieldName(fieldName As String) As TreeListColumn
            For Each column In Items
                If String.Equals(column.FieldName, fieldName, StringComparison.Ordinal) Then Return column
            Next
            For Each column In Items
                If String.Equals(column.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return column
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As TreeListColumn())
            For Each column In columns
                Add(column)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, column As TreeListColumn)
            column.Owner = Me
            MyBase.InsertItem(index, column)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index).Owner = Nothing
            MyBase.RemoveItem(index)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, column As TreeListColumn)
            Items(index).Owner = Nothing
            column.Owner = Me
            MyBase.SetItem(index, column)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each column In Items
                column.Owner = Nothing
            Next
            MyBase.ClearItems()
        End Sub
    End Class

End Namespace
