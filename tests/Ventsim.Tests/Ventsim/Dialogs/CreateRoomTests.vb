Imports Xunit

Namespace Ventsim.Dialogs

    ''' <summary>Building a room outline point by point in dlgCreateRoom.</summary>
    <Collection("MainWindow")>
    Public Class CreateRoomTests

        Private Shared Sub AddPoint(f As Global.Ventsim.dlgCreateRoom, x As Integer, y As Integer)
            f.OffsetXInput.Value = x
            f.OffsetYInput.Value = y
            f.AddPointButton.PerformClick()
        End Sub

        ' Three corners make a room that can be accepted; fewer show the warning.
        <Fact>
        Public Sub ThreePointsBuildARoomThatCanBeAccepted()
            Using f As New Global.Ventsim.dlgCreateRoom()
                f.RoomPoints = New List(Of PointF)
                f.Show()
                AddPoint(f, 0, 0)
                AddPoint(f, 10, 0)
                Assert.True(f.NotEnoughPointsWarning.Visible)
                Assert.False(f.AccButton.Enabled)
                AddPoint(f, 10, 8)
                Assert.Equal(3, f.PointsList.Items.Count)
                Assert.Equal("8", f.PointsList.Items(2).SubItems(1).Text)
                Assert.False(f.NotEnoughPointsWarning.Visible)
                Assert.False(f.NotSimpleWarning.Visible)
                Assert.True(f.AccButton.Enabled)
            End Using
        End Sub

        ' An outline that crosses itself (a bow tie) is not simple: the warning shows and the
        ' room cannot be accepted until the crossing point is removed.
        <Fact>
        Public Sub CrossingOutlineIsRefused()
            Using f As New Global.Ventsim.dlgCreateRoom()
                f.RoomPoints = New List(Of PointF)
                f.Show()
                AddPoint(f, 0, 0)
                AddPoint(f, 10, 10)
                AddPoint(f, 10, 0)
                AddPoint(f, 0, 10)
                Assert.True(f.NotSimpleWarning.Visible)
                Assert.False(f.AccButton.Enabled)
                f.PointsList.SelectedIndices.Add(3)
                f.RemovePointButton.PerformClick()
                Assert.False(f.NotSimpleWarning.Visible)
                Assert.True(f.AccButton.Enabled)
            End Using
        End Sub

        ' Editing the selected point moves that corner of the outline; it stays selected, so both
        ' of its values can be edited in turn.
        <Fact>
        Public Sub SelectedPointCanBeMoved()
            Using f As New Global.Ventsim.dlgCreateRoom()
                f.RoomPoints = New List(Of PointF)
                f.Show()
                AddPoint(f, 0, 0)
                AddPoint(f, 5, 0)
                f.PointsList.SelectedIndices.Add(1)
                f.SelectedXInput.Value = 7
                f.SelectedYInput.Value = 3
                Assert.Equal(New PointF(7, 3), f.RoomPoints(1))
                Assert.Equal(New PointF(0, 0), f.RoomPoints(0))
            End Using
        End Sub

        ' Picking another primary layer makes it the room's layer.
        <Fact>
        Public Sub PickedPrimaryLayerBecomesTheRoomsLayer()
            Dim layers = Global.Ventsim.PanelMain_Instance.LayersList
            layers.Add(1, New Global.Ventsim.RoomLayer With {.DepthLower = 0, .DepthUpper = 10, .LayerE2i = 4})
            layers.Add(2, New Global.Ventsim.RoomLayer With {.DepthLower = 10, .DepthUpper = 20, .LayerE2i = 9})
            Try
                Using f As New Global.Ventsim.dlgCreateRoom()
                    f.RoomPoints = New List(Of PointF)
                    f.PrimaryLayer = 4
                    f.Show()
                    f.PrimaryLayerCombo.SelectedIndex = 1
                    Assert.Equal(9US, f.PrimaryLayer)
                End Using
            Finally
                layers.Clear()
            End Try
        End Sub

    End Class

End Namespace
