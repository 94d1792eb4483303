' Stands in for the event arguments of the DevExpress tree list that the parts handle: a node
' event, a change of the focused node, the style of a node's cell and a click on a cell.
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    Public Class NodeEventArgs
        Inherits EventArgs

        Public Sub New(node As TreeListNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As TreeListNode
    End Class

    Public Class FocusedNodeChangedEventArgs
        Inherits NodeEventArgs

        Public Sub New(oldNode As TreeListNode, node As TreeListNode)
            MyBase.New(node)
            Me.OldNode = oldNode
        End Sub

        Public ReadOnly Property OldNode As TreeListNode
    End Class

    Public Class GetCustomNodeCellStyleEventArgs
        Inherits EventArgs

        Public Sub New(node As TreeListNode, column As TreeListColumn, appearance As AppearanceObject)
            Me.Node = node
            Me.Column = column
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Node As TreeListNode
        ''' <summary>The column of the cell; Nothing when the tree list has no columns.</summary>
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class RowCellClickEventArgs
        Inherits MouseEventArgs

        Public Sub New(mouse As MouseEventArgs, node As TreeListNode, column As TreeListColumn)
            MyBase.New(mouse.Button, mouse.Clicks, mouse.X, mouse.Y, mouse.Delta)
            Me.Node = node
            Me.Column = column
        End Sub

        Public ReadOnly Property Node As TreeListNode
        Public ReadOnly Property Column As TreeListColumn
    End Class

End Namespace
