Public Module UndoLimits

    ''' <summary>
    ''' How many undo records each airway keeps (undoStructure.SizeOf).
    ''' </summary>
    Public Const CONST_MAX_UNDO_PER_AIRWAY As Integer = 10

End Module
