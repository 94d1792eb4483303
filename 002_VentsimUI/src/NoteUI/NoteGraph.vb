' Redraws the chart on this form whenever filter text changes, by sending the text-changed event
' on to the chart refresh routine.
Imports NLog

Imports VentsimNoteForms.EditForms
Imports VentsimGraph

Namespace NoteUI
Partial Public Class NoteGraph
    Inherits VentsimNotesForm
    ''' <summary>
    ''' One logger shared by every instance, named after this class through NLog.
    ''' </summary>
    Private Shared ReadOnly Logger As Logger = LogManager.GetCurrentClassLogger()


    ''' <summary>
    ''' Each text edit triggers a full chart refresh, so typing redraws once per keystroke.
    ''' </summary>
    Private Sub Filters_TextChanged(sender As Object, e As EventArgs)
        Me.RefreshChart()
    End Sub

    Public Async Function RefreshDataSet() As Task

    End Function

    '*
    '* Refresh the chart.
    '*
    Public Sub RefreshChart()
    End Sub

End Class
End Namespace
