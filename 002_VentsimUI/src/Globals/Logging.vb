''' <summary>
''' How much a logged event matters.
''' </summary>
Public Enum eloglevel
    debugwrite
End Enum

Public Module Logging

    Private ReadOnly log As NLog.Logger = NLog.LogManager.GetLogger("VentsimUI.Events")

    ''' <summary>
    ''' Writes text to the program's log at the given level.
    ''' </summary>
    Public Sub LogEvent(text As String, level As eloglevel)
        Select Case level
            Case eloglevel.debugwrite
                log.Debug(text)
        End Select
    End Sub

    ''' <summary>
    ''' Writes text to the program's log at the given level.
    ''' </summary>
    Public Sub LogEvent(level As NLog.LogLevel, text As String)
        log.Log(level, text)
    End Sub

    ''' <summary>
    ''' Writes a group of messages to the program's log as one event, at the given level.
    ''' </summary>
    Public Sub LogEvent(level As NLog.LogLevel, information As List(Of String()))
        log.Log(level, String.Join("; ", information.Select(Function(item) String.Join(" ", item))))
    End Sub

End Module
