''' <summary>
''' Three public fields hold a DataTable and two flags that start False. Every handler declared here
''' has an empty body and no Handles clause. So nothing in this class reads allowRowEdit, fills data
''' or sets dataModified.
''' </summary>
Public Class dlgDataHEvents
    Public allowRowEdit As Boolean = False
    Public data As DataTable
    Public dataModified As Boolean = False


    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
    End Sub

    Private Sub dragRoadWayDims_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
    End Sub

    Private Sub dlgDataHEvents_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub CopyAllToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub mnuCamera_Click(sender As Object, e As EventArgs)
    End Sub
End Class
