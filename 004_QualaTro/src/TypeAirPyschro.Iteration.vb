''' <summary>
''' The state clsMaths.PsycroGetTemps (001) builds from its iteration.
''' </summary>
Partial Public Structure TypeAirPyschro

    ''' <summary>
    ''' A state given whole by an iteration: its dry bulb, vapour pressure, moisture content and
    ''' wet bulb, kept as given; the pressure is left unset and nothing is recomputed.
    ''' </summary>
    Public Sub New(ByVal airDB As Double, ByVal airE As Double, ByVal airX As Double, ByVal airWB As Double)
        _Tdb = airDB
        _E = airE
        _X = airX
        _Twb = airWB
    End Sub

End Structure
