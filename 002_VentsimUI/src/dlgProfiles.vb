' Form class that tracks whether the profile grid has been edited: each CellValueChanged event
' raised by gridProfile sets the public ChangeMade flag, so code holding the dialog can read it
' after the dialog closes. Handlers bound with Handles clauses cover row validation, cell end-edit
' and form closing, and one shared NLog logger serves every instance.
Imports NLog
Imports VentsimGraph
Imports VentsimSimulation
Imports VentsimUI.Util
Imports VentsimUI.Util.UnitsSingleton

Public Class dlgProfiles
    Public ChangeMade As Boolean
    Public IgnoreChange As Boolean
    ''' <summary>
    ''' Shared, so one logger is created for the class and used by all instances;
    ''' GetCurrentClassLogger names it after this class.
    ''' </summary>
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger
    Private Sub DataGridView1_NewRowNeeded(sender As Object, e As EventArgs)
    End Sub
    Private Sub gridProfile_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs) Handles gridProfile.RowValidating

    End Sub
    ''' <summary>
    ''' CellValueChanged also fires when code assigns a cell value, so ChangeMade can become True
    ''' without a user edit.
    ''' </summary>
    Private Sub gridProfile_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles gridProfile.CellValueChanged
        ChangeMade = True
    End Sub

    Private Function NameExists() As MsgBoxResult
    End Function

    Private Sub dlgProfiles_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub gridProfile_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles gridProfile.CellEndEdit

    End Sub
    Private Sub DuctDetailToolStripMenuItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub mnuRailTrackProfiles_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub dlgProfiles_Shown(sender As Object, e As EventArgs)
    End Sub

    Private Sub gridProfile_Sorted(sender As Object, e As EventArgs)
    End Sub

    Private Sub RefreshProfile()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub gridProfile_RowsRemoved(sender As Object, e As DataGridViewRowEventArgs)
    End Sub

    Private Sub OnScreenHelpToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub mnuCameraProfile_Click(sender As Object, e As EventArgs)
    End Sub


End Class
