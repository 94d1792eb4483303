''' <summary>
''' How much a user message matters.
''' </summary>
Public Enum eMsgLevel
    l1_Information = 1
End Enum

''' <summary>
''' What a user message is about.
''' </summary>
Public Enum eMsgType
    ModelAlt
    ModelTemp
End Enum

''' <summary>
''' A message for the user about the model, as cmnDB keeps it.
''' </summary>
Public Class TypeUserMessage
    Public Text As String
    Public Level As eMsgLevel
    Public Type As eMsgType
    Public ShowUser As Boolean
End Class

''' <summary>
''' The messages for the user that the settings pages raise: each is logged and kept in Messages,
''' and those marked showUser are shown to the user in a message box.
''' </summary>
Public NotInheritable Class cmnDB

    Private Shared ReadOnly log As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()

    Public Shared ReadOnly Messages As New List(Of TypeUserMessage)

    Public Shared Sub message(text As String, level As eMsgLevel, type As eMsgType, showUser As Boolean)
        Dim item As New TypeUserMessage With {.Text = text, .Level = level, .Type = type, .ShowUser = showUser}
        SyncLock Messages
            Messages.Add(item)
        End SyncLock
        log.Info(text)
        If showUser Then MessageBox.Show(text)
    End Sub

End Class
