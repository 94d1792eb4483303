Imports Xunit
Imports VentsimUI
Imports QualaTro

Namespace Dialogs
    ''' <summary>A heat event script to its event tables and back.</summary>
    Public Class HeatEventScriptTests

        ''' <summary>
        ''' Each field the round trip checks is set here: the fire event has times 60 to 600, fire
        ''' values 5 to 20 and index 3, and the door event starts at 0 with an opening of 0.5.
        ''' </summary>
        Private Shared Function Script() As VentsimObjects.typeHeatScript
            Dim s As New VentsimObjects.typeHeatScript
            s.FireEvents.Add(New typeHeatEvent With {.eventName = "Fire", .startTime = 60, .endTime = 600, .fireStart = 5, .fireEnd = 20, .index = 3})
            s.FireEvents.Add(New typeHeatEvent With {.eventName = "Door", .startTime = 0, .endTime = 120, .doorOpening = 0.5F})
            Return s
        End Function

        ' Both tables hold one row per event in order, and read back into the same events.
        <Fact>
        Public Sub TablesRoundTripTheScript()
            Dim form As New frmHeatEventScript()
            Dim simplified As DataTable = form.GetSimplifiedTable(Script())
            Assert.Equal(19, simplified.Columns.Count)
            Assert.Equal({"Fire", "Door"}, simplified.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Name"))))
            Assert.Equal("Time", simplified.Rows(0)("Start Trigger"))

            ' Each table goes through its own reader, the simplified one through
            ' BuildFromSimplifiedDataTable and the standard one through BuildFromDataTable, into a
            ' new script on each pass.
            For Each table In {simplified, form.GetStandardTable(Script())}
                Dim back As New VentsimObjects.typeHeatScript
                If table Is simplified Then
                    Assert.True(form.BuildFromSimplifiedDataTable(back, table))
                Else
                    Assert.True(form.BuildFromDataTable(back, table))
                End If
                Assert.Equal({"Fire", "Door"}, back.FireEvents.Select(Function(e) e.eventName))
                ' The door's start of 0 must come back as 0; a start of zero is read as a value.
                Assert.Equal({60, 0}, back.FireEvents.Select(Function(e) e.startTime))
                Assert.Equal({600, 120}, back.FireEvents.Select(Function(e) e.endTime))
                Assert.Equal(20.0, back.FireEvents(0).fireEnd)
                Assert.Equal(3, back.FireEvents(0).index)
                Assert.Equal(0.5F, back.FireEvents(1).doorOpening)
            Next
        End Sub

        ' A row with no start is not read, and the rows after it still are.
        <Fact>
        Public Sub BadRowFailsWithoutStoppingTheRest()
            Dim form As New frmHeatEventScript()
            Dim table As DataTable = form.GetSimplifiedTable(Script())
            ' Row 0 is the fire event, so only the door event should be read back.
            table.Rows(0)("Start Value") = DBNull.Value
            Dim back As New VentsimObjects.typeHeatScript
            ' The reader reports the failed row by returning False but still adds the rows after
            ' it.
            Assert.False(form.BuildFromSimplifiedDataTable(back, table))
            Assert.Equal({"Door"}, back.FireEvents.Select(Function(e) e.eventName))
        End Sub
    End Class
End Namespace
