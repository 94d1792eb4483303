' Stand-in for the RecommendFan assembly: the fan-selection service. It reaches no server: a
' FanCatalogueApi answers each request from the fan definitions it holds, scaling the catalogue
' curve to the requested speed by the fan laws.
Imports System.Threading.Tasks

Namespace RecommendFan

    ''' <summary>The fan-selection service.</summary>
    Public Interface IFanApi
        ''' <summary>One fan's performance at the requested speed. The task fails when the
        ''' service holds no such fan.</summary>
        Function GetSingleFanPerformanceAsync(request As ISingleFanRequest) As Task(Of ISingleFanResponse)
    End Interface

    ''' <summary>A request for one fan: its model, and its speed in rpm (0 for the catalogue speed).</summary>
    Public Interface ISingleFanRequest
        ReadOnly Property Model As String
        ReadOnly Property Speed As Single
    End Interface

    ''' <summary>The answer for one fan: its summary row and its full record.</summary>
    Public Interface ISingleFanResponse
        ReadOnly Property Fan As MiningFan
        ReadOnly Property ApiFan As ApiFan
    End Interface

    Public Class SingleFanRequest
        Implements ISingleFanRequest

        Public Sub New(model As String, Optional speed As Single = 0)
            _Model = model
            _Speed = speed
        End Sub

        Public ReadOnly Property Model As String Implements ISingleFanRequest.Model
        Public ReadOnly Property Speed As Single Implements ISingleFanRequest.Speed
    End Class

    Public Class SingleFanResponse
        Implements ISingleFanResponse

        Public Sub New(fan As MiningFan, apiFan As ApiFan)
            _Fan = fan
            _ApiFan = apiFan
        End Sub

        Public ReadOnly Property Fan As MiningFan Implements ISingleFanResponse.Fan
        Public ReadOnly Property ApiFan As ApiFan Implements ISingleFanResponse.ApiFan
    End Class

    ''' <summary>A fan's summary row: wheel diameter in m, speeds in rpm, Performance the flow at
    ''' best efficiency in m³/s, Efficiency the best efficiency in percent, PowerCategory the
    ''' smallest standard motor that covers the whole curve.</summary>
    Public Class MiningFan
        Public Property Model As String
        Public Property WheelDiametre As Single
        Public Property Performance As Single
        Public Property Speed As Single
        Public Property ReverseSpeed As Single
        Public Property PowerCategory As String
        Public Property Efficiency As Single
    End Class

    ''' <summary>The service, answering from the fan definitions it holds.</summary>
    Public Class FanCatalogueApi
        Implements IFanApi

        Private Const AirDensity As Double = 1.2 ' kg/m³, standard air
        Private Shared ReadOnly MotorRatings_kW As Double() =
            {7.5, 11, 15, 18.5, 22, 30, 37, 45, 55, 75, 90, 110, 132, 160, 200, 250, 315, 355, 400, 450, 500, 560, 630, 710, 800, 900, 1000}

        Private Class FanDefinition
            Public Model As String
            Public Diameter_m As Single
            Public RatedSpeed As Single
            Public ReverseRatio As Single
            Public Flow_m3ps As Single()
            Public TotalPressure_Pa As Single()
            Public Efficiency As Single()
        End Class

        Private Shared ReadOnly Catalogue As FanDefinition() = {
            Define("AXM-1000", 1.0F, 2950, 0.55F, {0, 4, 8, 12, 16, 20, 24}, {5200, 5100, 4800, 4300, 3600, 2700, 1600}, {0, 42, 62, 74, 79, 73, 55}),
            Define("AXM-1400", 1.4F, 1480, 0.6F, {0, 8, 16, 24, 32, 40, 48}, {3400, 3350, 3200, 2950, 2550, 1950, 1150}, {0, 45, 64, 76, 81, 76, 58}),
            Define("AXM-1800", 1.8F, 980, 0.6F, {0, 15, 30, 45, 60, 75, 90}, {3000, 2950, 2800, 2550, 2150, 1600, 900}, {0, 44, 65, 78, 83, 78, 60}),
            Define("AXM-2240", 2.24F, 980, 0.65F, {0, 25, 50, 75, 100, 125, 150}, {4600, 4500, 4250, 3850, 3250, 2450, 1400}, {0, 46, 67, 80, 84, 79, 61}),
            Define("AXM-2800", 2.8F, 740, 0.65F, {0, 40, 80, 120, 160, 200, 240}, {4200, 4100, 3850, 3450, 2900, 2150, 1200}, {0, 47, 68, 81, 85, 80, 62})
        }

        Private Shared Function Define(model As String, diameter As Single, speed As Single, reverseRatio As Single,
                                       flow As Single(), pressure As Single(), efficiency As Single()) As FanDefinition
            Return New FanDefinition With {.Model = model, .Diameter_m = diameter, .RatedSpeed = speed, .ReverseRatio = reverseRatio,
                                           .Flow_m3ps = flow, .TotalPressure_Pa = pressure, .Efficiency = efficiency}
        End Function

        Public Async Function GetSingleFanPerformanceAsync(request As ISingleFanRequest) As Task(Of ISingleFanResponse) Implements IFanApi.GetSingleFanPerformanceAsync
            If request Is Nothing Then Throw New ArgumentNullException(NameOf(request))
            Dim def As FanDefinition = Catalogue.FirstOrDefault(Function(d) String.Equals(d.Model, request.Model, StringComparison.OrdinalIgnoreCase))
            If def Is Nothing Then Throw New KeyNotFoundException("The fan service holds no fan " & request.Model & ".")
            If request.Speed < 0 Then Throw New ArgumentOutOfRangeException(NameOf(request), "A fan speed can't be negative.")
            Dim speed As Single = If(request.Speed = 0, def.RatedSpeed, request.Speed)
            Return Answer(def, speed)
        End Function

        ' The fan laws: flow scales with speed, pressure with its square; efficiency stays. Static
        ' pressure is the total less the velocity pressure over the wheel's area.
        Private Shared Function Answer(def As FanDefinition, speed As Single) As ISingleFanResponse
            Dim ratio As Double = speed / def.RatedSpeed
            Dim area As Double = Math.PI * def.Diameter_m * def.Diameter_m / 4
            Dim points As New List(Of PerformancePoint)
            For i As Integer = 0 To def.Flow_m3ps.Length - 1
                Dim q As Double = def.Flow_m3ps(i) * ratio
                Dim pt As Double = def.TotalPressure_Pa(i) * ratio * ratio
                Dim pv As Double = 0.5 * AirDensity * (q / area) ^ 2
                points.Add(New PerformancePoint(CSng(q), CSng(pt), CSng(pt - pv), def.Efficiency(i)))
            Next

            Dim best As PerformancePoint = points.OrderByDescending(Function(p) p.efficiency).First()
            Dim maxPower_kW As Double = points.Where(Function(p) p.efficiency > 0).
                Max(Function(p) p.flowRate * p.totalPressure / (p.efficiency / 100.0) / 1000.0)
            Dim motor As Double = MotorRatings_kW.FirstOrDefault(Function(r) r >= maxPower_kW)
            Dim powerCategory As String = If(motor > 0, motor.ToString() & " kW", "over " & MotorRatings_kW.Last().ToString() & " kW")

            Dim apiFan As New ApiFan With {
                .FanDatabase = New FanDatabaseEntry With {.Model = def.Model, .Diameter = New FanDiameter With {.Size1 = def.Diameter_m}},
                .performanceCurves = New PerformanceCurve With {
                    .points = points,
                    .options = New CurveOptions(FanDataUnit.CubicMetresPerSecond, FanDataUnit.Pascal, FanDataUnit.Metre)},
                .additionalInfo = New Dictionary(Of String, String) From {
                    {"Speed", speed.ToString() & " rpm"}, {"Motor", powerCategory}}}
            Dim row As New MiningFan With {
                .Model = def.Model, .WheelDiametre = def.Diameter_m, .Speed = speed, .ReverseSpeed = speed * def.ReverseRatio,
                .Performance = best.flowRate, .Efficiency = best.efficiency, .PowerCategory = powerCategory}
            Return New SingleFanResponse(row, apiFan)
        End Function
    End Class

End Namespace
