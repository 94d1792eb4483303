''' <summary>
''' This the gui to add segments to make a ramp based of a seg no start
''' </summary>
Public Class dlgBuildRamp
    ''' <summary>
    ''' Holds 0 until assigned, since Integer fields default to zero.
    ''' </summary>
    Public startAirwayNo As Integer
End Class
