''' <summary>
''' A window listing errors that is hidden rather than closed, so the same instance can be shown
''' again. Pressing Delete in the list clears the selection and the error list held by mEcs, then
''' hides the window. Clicking empty space in the list clears its selection. The checkbox flips the
''' shared errorDisplay flag and asks mEcs to redraw.
''' </summary>
Public Class frmError

    Private Sub btnClose_Click(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Me.Hide()
        ' Cancelling the close keeps the form alive so later calls can reshow it.
        e.Cancel = True

    End Sub

    Private Sub errorList_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles errorList.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' The Delete key reuses the clear routine and passes the key event as its plain
            ' EventArgs.
            btnClearSelect_Click(sender, e)
        End If
    End Sub

    Private Sub btnClearSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        mEcs.DeselectAll()
        mEcs.clearErrorlist()
        Me.Hide()
    End Sub

    Private Sub errorList_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles errorList.MouseUp
        Dim i As Integer
        'check to see if the user has clicked on an empty space
        i = errorList.IndexFromPoint(e.X, e.Y)
        ' IndexFromPoint returns -1 below the last item, and assigning -1 to SelectedIndex clears
        ' the selection.
        If i = -1 Then
            errorList.SelectedIndex = i
        End If
    End Sub

    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' If any step throws, showError reports it and the steps after it are skipped.
            SET_date_and_time()

            getSeriesData()

            errorList.Visible = False
            btnSimulate.Enabled = True

        Catch ex As Exception
            showError(ex)
        End Try

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' The flag is flipped on each change rather than copied from CheckBox1.Checked, and
        ' mEcs.ChangedView then redraws using it.
        errorDisplay = Not errorDisplay
        mEcs.ChangedView()

    End Sub

    Private Sub mEcs_Fire_GraphClick(ByVal sender As Object, ByVal e As System.EventArgs)

        ClickGraph(sender, e)

    End Sub

    Private Sub tabGraph_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TChart1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tabEror_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LalalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
