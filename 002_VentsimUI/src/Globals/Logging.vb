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

End Module
