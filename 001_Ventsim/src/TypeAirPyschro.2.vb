Imports QualaTro

''' <summary>
''' The humidity readings of a TypeAirPyschro state, from its current temperatures and pressure.
''' </summary>
Partial Public Structure TypeAirPyschro

    ''' <summary>
    ''' A state given whole by an iteration (clsMaths.PsycroGetTemps): its dry bulb, vapour
    ''' pressure, moisture content and wet bulb, kept as given; the pressure is left unset and
    ''' nothing is recomputed.
    ''' </summary>
    Public Sub New(ByVal airDB As Double, ByVal airE As Double, ByVal airX As Double, ByVal airWB As Double)
        _Tdb = airDB
        _E = airE
        _X = airX
        _Twb = airWB
    End Sub

    ''' <summary> Relative humidity in percent. </summary>
    Private Function RelativeHumidity_get() As Double
        Return RelativeHumidity(VapourPressureWB(_Twb, _Tdb, _P), _Tdb)
    End Function

    ''' <summary> Specific humidity: kg of water vapour per kg of moist air. </summary>
    Private Function Specificmageity_get() As Double
        Dim e As Double = VapourPressureWB(_Twb, _Tdb, _P)
        Return 0.621945 * e / (_P - 0.378055 * e)
    End Function

End Structure
