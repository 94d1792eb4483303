''' <summary>
''' Reading the mapping flags from a live-view settings file, and naming the mapped columns.
''' </summary>
Partial Public Structure SensorSchemaMapped

    ''' <summary>
    ''' Reads the lines "SensorSchema&lt;field&gt;=True" or "=False" (any case) of a settings file;
    ''' other lines, and fields not named, are left out (False).
    ''' </summary>
    Public Shared Function FromString(fileString() As String) As SensorSchemaMapped
        Dim mapped As ValueType = New SensorSchemaMapped
        For Each line In fileString
            Dim eq As Integer = line.IndexOf("="c)
            If eq < 0 OrElse Not line.ToLower.StartsWith("sensorschema") Then Continue For
            Dim field = GetType(SensorSchemaMapped).GetField(line.Substring(12, eq - 12), Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
            If field IsNot Nothing Then field.SetValue(mapped, CBool(line.Substring(eq + 1)))
        Next
        Return CType(mapped, SensorSchemaMapped)
    End Function

    ''' <summary>
    ''' The column names of standard for the fields this mapping marks; the others are Nothing.
    ''' </summary>
    Public Function ReverseMapTo(standard As SensorSchemaType) As SensorSchemaType
        Dim names As ValueType = New SensorSchemaType
        For Each field In GetType(SensorSchemaMapped).GetFields
            Dim nameField = GetType(SensorSchemaType).GetField(field.Name)
            If nameField IsNot Nothing AndAlso CBool(field.GetValue(Me)) Then nameField.SetValue(names, nameField.GetValue(standard))
        Next
        Return CType(names, SensorSchemaType)
    End Function

End Structure
