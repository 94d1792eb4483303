''' <summary>
''' Helpers the core types call: new GUIDs for the airway records.
''' </summary>
Public Module CoreFunctions

    ''' <summary>
    ''' A new, unique identifier for a record.
    ''' </summary>
    Public Function CreateNewGUID() As TypeGUID
        Return New TypeGUID(Guid.NewGuid())
    End Function

End Module
