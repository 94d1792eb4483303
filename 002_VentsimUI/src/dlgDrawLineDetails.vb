''' <summary>
''' A dialog form whose methods all have empty bodies, so its wired clicks, keystrokes and closing
''' run no code here.
''' </summary>
Public Class dlgDrawLineDetails
    ''' <summary>
    ''' This is an ordinary Sub that shares the class's name, not a constructor, and it ignores its
    ''' enabled argument.
    ''' </summary>
    Friend Sub dlgDrawLineDetails(ByVal enabled As Boolean)

    End Sub

    Private Sub btnGraphPath_Click(sender As Object, e As EventArgs) Handles btnGraphPath.Click

    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this declaration alone ties it to no event.
    ''' </summary>
    Private Sub btnAddTrack_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub bthHighlightPath_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub DlgDrawLineDetails_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Despite its name, this handles the form's KeyDown event.
    ''' </summary>
    Private Sub DlgDrawLineDetails_KeyPress(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub
    ''' <summary>
    ''' e.Cancel is left unset, so closing proceeds.
    ''' </summary>
    Private Sub DlgDrawLineDetails_closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Wired to btnHighlightPath, the button captioned "Cancel".
    ''' </summary>
    Private Sub BtnClear_Click_1(sender As Object, e As EventArgs) Handles btnHighlightPath.Click

    End Sub
End Class
