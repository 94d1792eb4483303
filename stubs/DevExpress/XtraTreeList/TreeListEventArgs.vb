' Stands in for the event arguments of the DevExpress tree list that the parts handle: a node
' event, a change of the focused node, the style of a node's cell and a click on a cell.
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    ''' <summary>Taken by handlers that nothing raises; it carries nothing.</summary>
    Public Class NodeEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Taken by handlers that nothing raises; it carries nothing.</summary>
    Public Class FocusedNodeChangedEventArgs
        Inherits NodeEventArgs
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

    ''' <summary>Taken by a handler that nothing raises; it carries nothing.</summary>
    Public Class RowCellClickEventArgs
        Inherits EventArgs
    End Class

End Namespace
