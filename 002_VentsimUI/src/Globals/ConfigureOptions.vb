''' <summary>
''' Options that change what the diagnostic file writers put out.
''' </summary>
Public Module ConfigureOptions
    ''' <summary>
    ''' When True, the air state header names the full comparison column set.
    ''' </summary>
    Public compareToFile As Boolean
End Module
