' Stands in for the rows of DevExpress.XtraVerticalGrid: BaseRow (a row of a property grid that
' can be shown, hidden, expanded and collapsed), the category and editor rows, the row collection
' and RowOperation (an action applied to rows).
Imports DevExpress.Utils
Imports System.ComponentModel

Namespace DevExpress.XtraVerticalGrid.Rows

    Public MustInherit Class BaseRow
        Private _visible As Boolean = True
        Private _expanded As Boolean = True
        Private ReadOnly _childRows As New VGridRows()

        Protected Sub New(name As String)
            Me.Name = name
            AddHandler _childRows.CollectionChanged, Sub(s, e) OnRowChanged()
        End Sub

        Public Property Name As String

        ''' <summary>The grid the row belongs to, once it is in one.</summary>
        Friend Property Grid As PropertyGridControl

        Public ReadOnly Property ChildRows As VGridRows
            Get
                Return _childRows
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                OnRowChanged()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                ExpandedSet = True
                If value = _expanded Then Return
                _expanded = value
                Grid?.ApplyExpanded(Me)
            End Set
        End Property

        ''' <summary>True once Expanded has been set, so the grid applies it to what it shows.</summary>
        Friend Property ExpandedSet As Boolean

        Protected Sub OnRowChanged()
            Grid?.OnRowsChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    ''' <summary>A row grouping the properties of one category.</summary>
    Public MustInherit Class PropertyCategoryBase
        Inherits BaseRow

        Protected Sub New(categoryName As String)
            MyBase.New(categoryName)
        End Sub
    End Class

    Public Class CategoryRow
        Inherits PropertyCategoryBase

        Public Sub New(categoryName As String)
            MyBase.New(categoryName)
        End Sub
    End Class

    ''' <summary>A row editing one property of the selected object.</summary>
    Public Class EditorRow
        Inherits BaseRow

        Public Sub New(propertyName As String)
            MyBase.New(propertyName)
        End Sub
    End Class

    Public Class VGridRows
        Inherits ChangeNotifyingCollection(Of BaseRow)
    End Class

    ''' <summary>An action the grid applies to its rows, one row at a time.</summary>
    Public MustInherit Class RowOperation
        Public MustOverride Sub Execute(row As BaseRow)

        ''' <summary>True also visits the child rows of collapsed rows.</summary>
        Public Overridable ReadOnly Property NeedsFullIteration As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

End Namespace
