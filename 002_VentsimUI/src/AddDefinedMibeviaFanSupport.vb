Partial Public Class AddDefinedMibeviaFan

    ''' <summary>
    ''' Notes that the user changed the fan query, so it is fetched again.
    ''' </summary>
    Private Sub MarkAsChanged()
        _isChanged = True
    End Sub

End Class

''' <summary>
''' Facts about the machine the dialogs tag their work with.
''' </summary>
Public Module ToolBox

    ''' <summary>The machine's processor.</summary>
    Public Function GetProcessor() As ProcessorInfo
        Return New ProcessorInfo(If(Environment.GetEnvironmentVariable("PROCESSOR_IDENTIFIER"), ""))
    End Function

End Module

''' <summary>
''' A processor, known by the identifier the system gives it.
''' </summary>
Public Class ProcessorInfo
    Public Sub New(id As String)
        Me.Id = id
    End Sub

    Public ReadOnly Property Id As String
End Class
