' The main window's members that the data source dialogs (frmSourceText) call.
Partial Public Class frmMainForm

    Private autoNameCount As Integer

    ''' <summary>
    ''' A new name for an unnamed object: the prefix and a number counted up in this window.
    ''' </summary>
    Public Function GetAutoName(prefix As String) As String
        autoNameCount += 1
        Return prefix & "_" & autoNameCount.ToString
    End Function

    ''' <summary>
    ''' Maps a data source onto the model; no mapping is defined for a source yet, so nothing is changed.
    ''' </summary>
    Public Sub snapTo(connector As clsDataConnector)
    End Sub

    ''' <summary>
    ''' Takes a screenshot of the window; where it is stored is not defined yet, so nothing is saved.
    ''' </summary>
    Public Sub savescreenshot()
    End Sub

End Class
