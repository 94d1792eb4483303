''' <summary>
''' The simulation that a new room is merged into (the simulation engine is not part of this
''' program's build): an outline can be merged when it has at least three points and does not
''' cross itself. It answers the room results that the run put in, by the room's data index.
''' </summary>
Public Class VentilationSimulation
    ''' <summary>The simulation's gases by name; Nothing while none is defined.</summary>
    Public Shared _gasDictionary As Dictionary(Of String, GasProperty)

    ''' <summary>The results of each room, by its data index.</summary>
    Public ReadOnly RoomInfoValues As New Dictionary(Of Integer, RoomInfo)

    ''' <summary>The current value of each data item, by data index.</summary>
    Public ReadOnly CurrentDataValues As New Dictionary(Of (Index As Integer, Item As VentsimData.Data), Double)

    ''' <summary>The results of the room with this data index; a blank record before it has any.</summary>
    Public Function GetRoomInfoValue(ByVal dataIndex As Integer) As RoomInfo
        Dim info As RoomInfo = Nothing
        If RoomInfoValues.TryGetValue(dataIndex, info) Then Return info
        Return New RoomInfo
    End Function

    ''' <summary>The current value of the data item at this data index; 0 before it has one.</summary>
    Public Function GetCurrentDataValue(ByVal dataIndex As Integer, ByVal item As VentsimData.Data) As Double
        Dim value As Double
        CurrentDataValues.TryGetValue((dataIndex, item), value)
        Return value
    End Function

    Public Function CanMergeExternal(ByVal points As PointF(), ByVal height As Single, ByVal primaryLayer As UShort, ByVal secondaryLayer As UShort,
                                     ByVal offsetX As Single, ByVal offsetY As Single, ByVal offsetZ As Single) As Boolean
        Return points.Length >= 3 AndAlso Global.End.Sim.NET.SimulationObjects.Room.IsSimplePolygon(points)
    End Function
End Class

Namespace Global.End.Sim.NET.SimulationObjects

    Public NotInheritable Class Room

        Private Sub New()
        End Sub

        ''' <summary>
        ''' True when the closed outline has at least three points and no two of its sides cross
        ''' or touch, other than neighbours at their shared corner.
        ''' </summary>
        Public Shared Function IsSimplePolygon(ByVal points As IList(Of PointF)) As Boolean
            If points Is Nothing OrElse points.Count < 3 Then Return False
            Dim n As Integer = points.Count
            For i As Integer = 0 To n - 1
                For j As Integer = i + 1 To n - 1
                    Dim neighbours As Boolean = (j = i + 1) OrElse (i = 0 AndAlso j = n - 1)
                    If neighbours Then Continue For
                    If SegmentsTouch(points(i), points((i + 1) Mod n), points(j), points((j + 1) Mod n)) Then Return False
                Next
            Next
            Return True
        End Function

        Private Shared Function SegmentsTouch(a As PointF, b As PointF, c As PointF, d As PointF) As Boolean
            Dim d1 = Cross(c, d, a), d2 = Cross(c, d, b), d3 = Cross(a, b, c), d4 = Cross(a, b, d)
            If ((d1 > 0 AndAlso d2 < 0) OrElse (d1 < 0 AndAlso d2 > 0)) AndAlso ((d3 > 0 AndAlso d4 < 0) OrElse (d3 < 0 AndAlso d4 > 0)) Then Return True
            Return (d1 = 0 AndAlso OnSegment(c, d, a)) OrElse (d2 = 0 AndAlso OnSegment(c, d, b)) OrElse
                   (d3 = 0 AndAlso OnSegment(a, b, c)) OrElse (d4 = 0 AndAlso OnSegment(a, b, d))
        End Function

        Private Shared Function Cross(o As PointF, p As PointF, q As PointF) As Double
            Return CDbl(p.X - o.X) * (q.Y - o.Y) - CDbl(p.Y - o.Y) * (q.X - o.X)
        End Function

        Private Shared Function OnSegment(p As PointF, q As PointF, r As PointF) As Boolean
            Return Math.Min(p.X, q.X) <= r.X AndAlso r.X <= Math.Max(p.X, q.X) AndAlso
                   Math.Min(p.Y, q.Y) <= r.Y AndAlso r.Y <= Math.Max(p.Y, q.Y)
        End Function

    End Class

End Namespace

''' <summary>The simulation the dialogs read results from, the running one or else the active one.</summary>
Public NotInheritable Class SimulationHelper
    Public Shared Property ActiveOrRunningGenericSimulation As New VentilationSimulation

    Private Sub New()
    End Sub
End Class

''' <summary>
''' One room's results: air changes, the dry and wet bulb (deg C), the flow dq, the
''' barometric pressure P (Pa) and the sensible and latent heat (kW).
''' </summary>
Public Class RoomInfo
    Public Property AirChange As Double
    Public Property DryBulb As Double
    Public Property WetBulb As Double
    Public Property dq As Double
    Public Property P As Double
    Public Property SensibleHeat As Double
    Public Property LatentHeat As Double

    ''' <summary>Relative humidity in percent, from the wet and dry bulb at the pressure P.</summary>
    Public ReadOnly Property RH As Double
        Get
            Return QualaTro.Psychrometrics.CalcRH(WetBulb, DryBulb, P)
        End Get
    End Property

    ''' <summary>The dry bulb in deg C when metric, else in deg F.</summary>
    Public Function DryBulbS(ByVal metric As Boolean) As String
        Return TemperatureS(DryBulb, metric)
    End Function

    ''' <summary>The wet bulb in deg C when metric, else in deg F.</summary>
    Public Function WetBulbS(ByVal metric As Boolean) As String
        Return TemperatureS(WetBulb, metric)
    End Function

    ''' <summary>
    ''' The sensible heat times the factor from kW to the power shown, in the number format given
    ''' ("" for the general one), followed by the units when showUnits is set.
    ''' </summary>
    Public Function SensibleHeatS(ByVal format As String, ByVal units As String, ByVal showUnits As Boolean, ByVal kWFactor As Double) As String
        Return PowerS(SensibleHeat, format, units, showUnits, kWFactor)
    End Function

    ''' <summary>The latent heat, shown as SensibleHeatS shows the sensible heat.</summary>
    Public Function LatentHeatS(ByVal format As String, ByVal units As String, ByVal showUnits As Boolean, ByVal kWFactor As Double) As String
        Return PowerS(LatentHeat, format, units, showUnits, kWFactor)
    End Function

    ''' <summary>The sensible and latent heat together, shown as SensibleHeatS shows the sensible heat.</summary>
    Public Function TotalPowerS(ByVal format As String, ByVal units As String, ByVal showUnits As Boolean, ByVal kWFactor As Double) As String
        Return PowerS(SensibleHeat + LatentHeat, format, units, showUnits, kWFactor)
    End Function

    Private Shared Function TemperatureS(ByVal celsius As Double, ByVal metric As Boolean) As String
        Return CStr(If(metric, celsius, celsius * 9 / 5 + 32))
    End Function

    Private Shared Function PowerS(ByVal kW As Double, ByVal format As String, ByVal units As String, ByVal showUnits As Boolean, ByVal kWFactor As Double) As String
        Dim text As String = (kW * kWFactor).ToString(format)
        If showUnits Then text &= " " & units
        Return text
    End Function
End Class

Namespace Global.VentsimData

    ''' <summary>The items of a simulation's current data.</summary>
    Public Enum Data
        ''' <summary>The elevation, Z.</summary>
        ZF
    End Enum

End Namespace
