Namespace DropDownTreeView
''' <summary>
''' Extends the Windows Forms TreeView and replaces its node-click and mouse-wheel handling with its
''' own overrides.
''' </summary>
Public Class DropDownTreeView
    Inherits TreeView

    ''' <summary>
    ''' Starts as Nothing.
    ''' </summary>
    Private currentNode As DropDownTreeNode

    ''' <summary>
    ''' The body never calls MyBase.OnNodeMouseClick, so subscribers to NodeMouseClick are not
    ''' notified.
    ''' </summary>
    Protected Overrides Sub OnNodeMouseClick(ByVal e As TreeNodeMouseClickEventArgs)
    End Sub

    Private Sub OnComboBoxSelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnComboBoxDropDownClosed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' With no MyBase.OnMouseWheel call, the MouseWheel event is not raised to subscribers.
    ''' </summary>
    Protected Overrides Sub OnMouseWheel(ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub


    Private Sub HideComboBox()
    End Sub

End Class
End Namespace
