''' <summary>
''' The text form of the airway records (v_name, v_number, v_fanAirway ...): each record's
''' ToStringFile writes its fields, header or values, split by this file's delimiter.
''' </summary>
Public Module v_file

    ''' <summary>
    ''' The separator between the fields of a record line; a comma, as in the other CSV lines of
    ''' the airway records.
    ''' </summary>
    Public delimiter As String = ","

End Module
