Imports QualaTro

''' <summary>
''' Undo data structure, holds information about the type, the record and the step associated with the undo item
''' </summary>
''' <remarks></remarks>
<Serializable()> Public Structure undoStructure

    Public airwayNo As Integer          'type of undo
    Public type As undoTypes           'type of record
    Public recordNumber As Integer      'record within type
    Public undoStep As Integer          'position within undo-list

    Public Function getArray() As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' On a copy read from a list, this fills the copy only, so the stored undo item stays
    ''' unchanged unless it is written back.
    ''' </summary>
    Public Sub putArray(myArray As Integer())

    End Sub

    ''' <summary>
    ''' Shared, so it can be called without an undo record.
    ''' </summary>
    Public Shared Function SizeOf() As Integer
        Return 0
    End Function
End Structure
