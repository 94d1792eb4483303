Imports Xunit
Imports VentsimUI

Namespace UI
    ''' <summary>Render queue, display update, combo flags and undo record of ModuleDeclarations.</summary>
    Public Class DeclarationsTests

        <Fact>
        Public Sub RenderQueueAsksForUpdateUntilCleared()
            Dim q As New TypeRenderQueue
            Assert.False(q.UpdateRequired())
            ' A reColour of 2 alone does not ask for an update.
            q.reColour = 2
            Assert.False(q.UpdateRequired())
            q.reColour = 1
            q.hideText2D = True
            Assert.True(q.UpdateRequired())
            ' After UpdateClear no update is asked for, yet hideText2D is still True, so clearing
            ' leaves that flag as it is.
            q.UpdateClear()
            Assert.False(q.UpdateRequired())
            Assert.True(q.hideText2D)
        End Sub

        <Fact>
        Public Sub DisplayUpdateAllAndNone()
            Dim d As New typeDisplayUpdate
            Assert.False(d.Present())
            ' All with includingDXF False makes Present True but leaves dxf False. None clears
            ' them again.
            d.All(includingDXF:=False)
            Assert.True(d.Present())
            Assert.False(d.dxf)
            d.None()
            Assert.False(d.Present())
        End Sub

        <Fact>
        Public Sub ComboFlagsResetSetsEveryFlag()
            Dim f As New ComboFlags
            ' Reset must leave airtype, roomActivityType and gasType all True.
            f.Reset()
            Assert.True(f.airtype AndAlso f.roomActivityType AndAlso f.gasType)
        End Sub

        <Fact>
        Public Sub UndoRecordArrayRoundTrip()
            Dim u As New undoStructure With {.airwayNo = 7, .recordNumber = 3, .undoStep = 9}
            Dim v As New undoStructure
            ' getArray then putArray must give back an equal record. The record size is 20 for
            ' each undo slot, times CONST_MAX_UNDO_PER_AIRWAY.
            v.putArray(u.getArray())
            Assert.Equal(u, v)
            Assert.Equal(CONST_MAX_UNDO_PER_AIRWAY * 20, undoStructure.SizeOf())
        End Sub

    End Class
End Namespace
