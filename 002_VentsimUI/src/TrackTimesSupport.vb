''' <summary>
''' One interval of a track's machine timetable: how many machines run in it and the fraction their
''' speed is derated by.
''' </summary>
Public Structure typeTrackMachineTimeInput
    Public IntervalStart As Date
    Public IntervalEnd As Date
    Public TrackMachineCount As Integer
    Public DerateFraction As Decimal
End Structure

Public Module TrackTimesSupport
    ''' <summary>
    ''' The program's shared random numbers.
    ''' </summary>
    Public gRand As New Random()

    ''' <summary>
    ''' Puts a new interval into the timetable, before the first interval that starts later, so the
    ''' list stays in time order.
    ''' </summary>
    Public Sub InsertTimeEntry(entries As List(Of typeTrackMachineTimeInput), intervalStart As Date, intervalEnd As Date,
                               machineCount As Integer, derateFraction As Decimal)
        Dim entry As New typeTrackMachineTimeInput With {.IntervalStart = intervalStart, .IntervalEnd = intervalEnd,
            .TrackMachineCount = machineCount, .DerateFraction = derateFraction}
        Dim at As Integer = entries.FindIndex(Function(t) t.IntervalStart > intervalStart)
        If at < 0 Then entries.Add(entry) Else entries.Insert(at, entry)
    End Sub
End Module
