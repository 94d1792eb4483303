' Stand-in for the RecommendFan assembly: the fan record the fan-selection service returns, with its
' catalogue entry (model and wheel diameter) and its performance curve in the units its options name.
Namespace RecommendFan

    ''' <summary>One fan as the service returns it.</summary>
    Public Class ApiFan
        ''' <summary>The fan's catalogue entry.</summary>
        Public Property FanDatabase As FanDatabaseEntry
        ''' <summary>The fan's performance curve at its speed.</summary>
        Public Property performanceCurves As PerformanceCurve
        ''' <summary>Further details the catalogue gives, by name; Nothing when there are none.</summary>
        Public Property additionalInfo As Dictionary(Of String, String)

        ''' <summary>A deep copy, so a copy can be changed without changing the service's data.</summary>
        Public Function Copy() As ApiFan
            Dim c As New ApiFan
            If FanDatabase IsNot Nothing Then
                c.FanDatabase = New FanDatabaseEntry With {.Model = FanDatabase.Model}
                If FanDatabase.Diameter IsNot Nothing Then
                    c.FanDatabase.Diameter = New FanDiameter With {.Size1 = FanDatabase.Diameter.Size1}
                End If
            End If
            If performanceCurves IsNot Nothing Then c.performanceCurves = performanceCurves.Copy()
            If additionalInfo IsNot Nothing Then c.additionalInfo = New Dictionary(Of String, String)(additionalInfo)
            Return c
        End Function
    End Class

    ''' <summary>A fan's catalogue entry.</summary>
    Public Class FanDatabaseEntry
        Public Property Model As String
        Public Property Diameter As FanDiameter
    End Class

    ''' <summary>A fan's wheel diameter, in metres.</summary>
    Public Class FanDiameter
        Public Property Size1 As Single
    End Class

    ''' <summary>A fan curve: its points and the units they are given in.</summary>
    Public Class PerformanceCurve
        Public Property points As List(Of PerformancePoint)
        Public Property options As CurveOptions

        Public Function Copy() As PerformanceCurve
            Dim c As New PerformanceCurve
            If points IsNot Nothing Then
                c.points = points.Select(Function(p) New PerformancePoint(p.flowRate, p.totalPressure, p.staticPressure, p.efficiency)).ToList()
            End If
            If options IsNot Nothing Then
                c.options = New CurveOptions(options.flowUnits, options.flowPressureMeasure, options.dimension)
            End If
            Return c
        End Function
    End Class

    ''' <summary>One duty point of a fan curve; efficiency in percent.</summary>
    Public Class PerformancePoint
        Public Property flowRate As Single
        Public Property totalPressure As Single
        Public Property staticPressure As Single
        Public Property efficiency As Single

        Public Sub New(flowRate As Single, totalPressure As Single, staticPressure As Single, efficiency As Single)
            Me.flowRate = flowRate
            Me.totalPressure = totalPressure
            Me.staticPressure = staticPressure
            Me.efficiency = efficiency
        End Sub
    End Class

    ''' <summary>The units a curve's flows, pressures and dimensions are given in; a unit given as
    ''' Nothing is held as FanDataUnit.NotGiven.</summary>
    Public Class CurveOptions
        Public Property flowUnits As FanDataUnit
        Public Property flowPressureMeasure As FanDataUnit
        Public Property dimension As FanDataUnit

        Public Sub New(flowUnits As FanDataUnit, flowPressureMeasure As FanDataUnit, dimension As FanDataUnit)
            Me.flowUnits = If(flowUnits, FanDataUnit.NotGiven)
            Me.flowPressureMeasure = If(flowPressureMeasure, FanDataUnit.NotGiven)
            Me.dimension = If(dimension, FanDataUnit.NotGiven)
        End Sub
    End Class

End Namespace
