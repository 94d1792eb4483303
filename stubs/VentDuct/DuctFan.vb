' Stand-in for the VentDuct assembly: a fan of the duct network, made from a fan's place, speed,
' efficiency, active times and curve points. A plain stand-in: it keeps only the values read back.
Namespace VentDuct

    Public Class DuctFan
        Public ReadOnly Property FanID As Integer
        Public ReadOnly Property X As Double
        Public ReadOnly Property Y As Double
        Public ReadOnly Property Z As Double
        ''' <summary>Speed in percent.</summary>
        Public ReadOnly Property Speed As Single
        ''' <summary>The times the fan runs; Nothing when it always runs.</summary>
        Public ReadOnly Property ActiveTimes As Single()
        ''' <summary>The fan curve: x the flow in m³/s, y the pressure in kPa.</summary>
        Public ReadOnly Property Points As List(Of Patch.Point)

        Public Sub New(fanID As Integer, x As Double, y As Double, z As Double, length As Single, offset As Single,
                       speed As Single, efficiency As Single, staticPercent As Single,
                       activeTimes As Single(), points As List(Of Patch.Point))
            _FanID = fanID
            _X = x
            _Y = y
            _Z = z
            _Speed = speed
            _ActiveTimes = activeTimes
            _Points = points
        End Sub
    End Class

End Namespace
