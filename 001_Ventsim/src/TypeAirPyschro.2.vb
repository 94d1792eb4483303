Imports QualaTro

''' <summary>
''' The humidity readings of a TypeAirPyschro state, from its current temperatures and pressure.
''' </summary>
Partial Public Structure TypeAirPyschro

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
