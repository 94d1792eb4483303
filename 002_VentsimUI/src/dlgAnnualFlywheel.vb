''' <summary>
''' A progress dialog that reappears on each update with Cancel re-enabled, and hides when cancelled
''' or when closeEnd calls the cancel handler directly.
''' </summary>
Public Class dlgAnnualFlywheel
    Private Sub Open_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressBar1.RegionChanged
        Me.Hide()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        ' Cancel stays disabled while hidden until updateProgressBar finds the dialog invisible
        ' and re-enables it.
        Cancel_Button.Enabled = False
        Me.Hide()
    End Sub

    Public Sub updateProgressBar()
        If Me.Visible = False Then
            Cancel_Button.Enabled = True
            Me.Visible = True
        End If
    End Sub

    Private Sub Cancel_Button_Click_1(sender As Object, e As EventArgs) Handles Cancel_Button.Click

    End Sub

    Public Sub closeEnd()
        'Close last progress dialog...
        Cancel_Button_Click(Me, Nothing)
    End Sub
End Class
