''' <summary>
''' What dlgAdvancedSelect needs around it: the shared dialog key and closing handlers and
''' the model view whose selection it clears.
''' </summary>
Public Module CommonEvents

    ''' <summary>Esc closes the dialog, as its close button would.</summary>
    Public Sub Form_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            DirectCast(sender, Form).Close()
        End If
    End Sub

    ''' <summary>When the user closes a dialog, its owner window is brought back to the front.</summary>
    Public Sub DialogFormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        Dim dialog As Form = DirectCast(sender, Form)
        If e.CloseReason = CloseReason.UserClosing AndAlso dialog.Owner IsNot Nothing Then dialog.Owner.Activate()
    End Sub

End Module

''' <summary>The model view: its document holds the mouse action and the selection.</summary>
Public Module View

    Public ReadOnly Doc As New ViewDocument

End Module

Public Class ViewDocument

    ''' <summary>What the mouse does in the view.</summary>
    Public Property UserAction As userActionsTypes = userActionsTypes.noaction

    ''' <summary>The selected objects, by index.</summary>
    Public ReadOnly Property Selection As New List(Of Integer)

    ''' <summary>Sets the view's mouse to pan, as the pan button does.</summary>
    Public Sub PanButtonPanView()
        UserAction = userActionsTypes.panview
    End Sub

    Public Sub ClearSelection()
        Selection.Clear()
    End Sub

End Class

Partial Class dlgAdvancedSelect

    ''' <summary>True once the user has closed (hidden) the dialog.</summary>
    Public Hidden As Boolean

End Class
