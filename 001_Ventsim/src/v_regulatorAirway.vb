Imports CyreVan
''' <summary>
''' Copies are separate values, so a change to a list element must be written back into the list.
''' </summary>
<Serializable()>
Public Structure v_regulatorAirway
    Public type As Integer      'surge, connection number, airway id
    Public opening As Single        'regulator setting between 1 to 0 

    Public Function ToStringSave(ByVal j As Integer) As String
        Return Nothing
    End Function

End Structure
