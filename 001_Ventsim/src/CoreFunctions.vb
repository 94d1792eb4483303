''' <summary>
''' Helpers the core types call: new GUIDs for the airway records, and the psychrometric pieces
''' that QualaTro.Psychrometrics does not hold.
''' </summary>
Public Module CoreFunctions

    ''' <summary> Standard air density, kg/m3. </summary>
    Public Const kD As Double = 1.2

    ''' <summary>
    ''' Saturation vapour pressure (Pa) at a temperature in kelvin (clsMaths iterates in kelvin).
    ''' </summary>
    Public Function pws(ByVal kelvin As Double) As Double
        Return SaturationPressure(kelvin - 273.15)
    End Function

    ''' <summary>
    ''' A new, unique identifier for a record.
    ''' </summary>
    Public Function CreateNewGUID() As TypeGUID
        Return New TypeGUID(Guid.NewGuid())
    End Function

End Module
