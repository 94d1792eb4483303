''' <summary>
''' Dialog class whose two button handlers and two key handlers all have empty bodies, so events
''' routed to them change nothing.
''' </summary>
Public Class dlgDrawLineDetails

    Private Sub FirstButtonAction(sender As Object, e As EventArgs)

    End Sub

    Private Sub SecondButtonAction(sender As Object, e As EventArgs)

    End Sub

    Private Sub FirstKeyAction(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub SecondKeyAction(sender As Object, e As KeyEventArgs)

    End Sub

End Class
