Imports QualaTro

Namespace Global.VentsimObjects

    ''' <summary>
    ''' A heat event script: its fire events in the order they run, read back from the rows of the
    ''' event tables frmHeatEventScript builds.
    ''' </summary>
    Public Class typeHeatScript
        Public FireEvents As New List(Of typeHeatEvent)

        ''' <summary>Adds the event a row of the standard table (one column per event field) holds;
        ''' False when the row holds none.</summary>
        Public Function BuildFromTableRow(dr As DataRow) As Boolean
            Return AddFromRow(dr, False)
        End Function

        ''' <summary>Adds the event a row of the simplified table holds; False when the row holds none.</summary>
        Public Function BuildFromSimplifiedTableRow(dr As DataRow) As Boolean
            Return AddFromRow(dr, True)
        End Function

        Private Function AddFromRow(dr As DataRow, simplified As Boolean) As Boolean
            Dim ev As New typeHeatEvent
            Try
                For Each c As Global.VentsimUI.HeatEventColumn In Global.VentsimUI.HeatEventTables.Columns
                    Dim name As String = If(simplified, c.SimplifiedName, c.StandardName)
                    If dr.IsNull(name) Then
                        If c.Required Then Return False
                        Continue For
                    End If
                    c.ToEvent(ev, dr(name))
                Next
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return False
            End Try
            FireEvents.Add(ev)
            Return True
        End Function
    End Class

End Namespace

''' <summary>
''' One event field as the event tables show it: its column in the simplified table, its column in
''' the standard table, and how it is read from and written to an event.
''' </summary>
Public Class HeatEventColumn
    Public SimplifiedName As String
    Public StandardName As String
    Public ColumnType As Type
    Public Required As Boolean
    Public FromEvent As Func(Of typeHeatEvent, Object)
    Public ToEvent As ToEventSetter

    Public Delegate Sub ToEventSetter(ByRef ev As typeHeatEvent, value As Object)
End Class

''' <summary>
''' The event fields the event tables hold, and the rows built from an event.
''' </summary>
Public Module HeatEventTables
    Public ReadOnly Columns As HeatEventColumn() = {
        Column("Name", "eventName", GetType(String), True, Function(e) e.eventName, Sub(ByRef e, v) e.eventName = CStr(v)),
        Column("Start Value", "startTime", GetType(Single), True, Function(e) e.startTime, Sub(ByRef e, v) e.startTime = CInt(v)),
        Column("Stop Value", "endTime", GetType(Single), True, Function(e) e.endTime, Sub(ByRef e, v) e.endTime = CInt(v)),
        Column("Event Type", "presetHeat", GetType(String), False, Function(e) CStr(e.presetHeat), Sub(ByRef e, v) e.presetHeat = CInt(v)),
        Column("Value 1", "fireStart", GetType(Single), False, Function(e) e.fireStart, Sub(ByRef e, v) e.fireStart = CDbl(v)),
        Column("Value 2", "fireEnd", GetType(Single), False, Function(e) e.fireEnd, Sub(ByRef e, v) e.fireEnd = CDbl(v)),
        Column("Reference", "index", GetType(Integer), False, Function(e) e.index, Sub(ByRef e, v) e.index = CInt(v)),
        Column("DoorLeakageValue", "doorOpening", GetType(Single), False, Function(e) e.doorOpening, Sub(ByRef e, v) e.doorOpening = CSng(v))}

    ''' <summary>The start and stop of an event are times.</summary>
    Public Const TimeTrigger As String = "Time"

    Private Function Column(simplified As String, standard As String, type As Type, required As Boolean,
                            fromEvent As Func(Of typeHeatEvent, Object), toEvent As HeatEventColumn.ToEventSetter) As HeatEventColumn
        Return New HeatEventColumn With {.SimplifiedName = simplified, .StandardName = standard, .ColumnType = type,
            .Required = required, .FromEvent = fromEvent, .ToEvent = toEvent}
    End Function

    ''' <summary>The standard event table: one column per event field, named as the field.</summary>
    Public Function GetStandardDatatable() As DataTable
        Dim dt As New DataTable
        For Each c As HeatEventColumn In Columns
            dt.Columns.Add(c.StandardName, c.ColumnType)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Adds a row for the event to a simplified or standard event table, filling the columns the
    ''' table has; False when a value does not fit its column.
    ''' </summary>
    <Runtime.CompilerServices.Extension()>
    Public Function BuildFromEvent(dt As DataTable, ev As typeHeatEvent) As Boolean
        Dim dr As DataRow = dt.NewRow()
        Try
            For Each c As HeatEventColumn In Columns
                For Each name As String In {c.SimplifiedName, c.StandardName}
                    If dt.Columns.Contains(name) Then dr(name) = c.FromEvent(ev)
                Next
            Next
            For Each trigger As String In {"Start Trigger", "Stop Trigger"}
                If dt.Columns.Contains(trigger) Then dr(trigger) = TimeTrigger
            Next
        Catch ex As ArgumentException
            Return False
        End Try
        dt.Rows.Add(dr)
        Return True
    End Function
End Module
