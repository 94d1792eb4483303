Imports Xunit
Imports Ventsim

Namespace Ventsim.Dialogs

    ''' <summary>The reference manager lists the reference drawings and shows, hides and deletes them.</summary>
    <Collection("MainWindow")>
    Public Class ReferenceManagerTests

        ' The model's own graphic (position 0, N = 0) is not listed; the three drawings after it are.
        Private Shared Function Scene() As ReferenceGraphicList
            ReferenceSceneGlobals._scene = New ReferenceScene
            ReferenceSceneGlobals.N = 0
            For Each name In {"model", "Pit outline", "Roads", "Survey"}
                ReferenceSceneGlobals._scene.arrGraphics.Add(New ReferenceGraphic(name))
            Next
            Return ReferenceSceneGlobals._scene.arrGraphics
        End Function

        ' Hiding two selected drawings turns off just those two; deleting one takes it out of
        ' the scene and the list, each change recorded for undo.
        <Fact>
        Public Sub SelectedDrawingsAreHiddenAndDeleted()
            Dim graphics = Scene()
            Dim undoBefore = ReferenceSceneGlobals.undoGraphics.Count
            Using f As New frmReferenceManager()
                f.Show()
                Assert.Equal({"Pit outline", "Roads", "Survey"}, f.ListBox1.Items.Cast(Of String)().ToArray())
                f.ListBox1.SetSelected(0, True)
                f.ListBox1.SetSelected(2, True)
                f.btnHide.PerformClick()
                Assert.Equal({True, False, True, False}, Enumerable.Range(0, 4).Select(Function(i) graphics(i).GraphicChecked).ToArray())
                f.btnShow.PerformClick()
                Assert.True(graphics(3).GraphicChecked)
                f.ListBox1.ClearSelected()
                f.ListBox1.SetSelected(1, True)
                f.cmdDelete.PerformClick()
                Assert.Equal({"model", "Pit outline", "Survey"}, graphics.strGraphicName())
                Assert.Equal({"Pit outline", "Survey"}, f.ListBox1.Items.Cast(Of String)().ToArray())
                Assert.Equal(undoBefore + 3, ReferenceSceneGlobals.undoGraphics.Count)
            End Using
        End Sub

        ' A drawing added after one whose name starts with its own is hidden and deleted itself,
        ' not the earlier one nor the one at its place in name order.
        <Fact>
        Public Sub HideAndDeleteTakeTheSelectedDrawing()
            Dim graphics = Scene()
            graphics.Add(New ReferenceGraphic("Pit"))
            Using f As New frmReferenceManager()
                f.Show()
                f.ListBox1.SetSelected(f.ListBox1.Items.IndexOf("Roads"), True)
                f.ListBox1.SetSelected(f.ListBox1.Items.IndexOf("Pit"), True)
                f.btnHide.PerformClick()
                Assert.Equal({True, True, False, True, False}, graphics.Select(Function(g) g.GraphicChecked).ToArray())
                f.ListBox1.ClearSelected()
                f.ListBox1.SetSelected(f.ListBox1.Items.IndexOf("Pit"), True)
                f.cmdDelete.PerformClick()
                Assert.Equal({"model", "Pit outline", "Roads", "Survey"}, graphics.strGraphicName())
            End Using
        End Sub

        ' Remove all deletes every listed drawing and keeps the model's own; hide all turns off
        ' every graphic, the model's too.
        <Fact>
        Public Sub RemoveAllKeepsTheModelGraphics()
            Dim graphics = Scene()
            Using f As New frmReferenceManager()
                f.Show()
                f.btnHideAll.PerformClick()
                Assert.False(graphics(0).GraphicChecked)
                f.btnRemoveAll.PerformClick()
                Assert.Equal({"model"}, graphics.strGraphicName())
                Assert.Empty(f.ListBox1.Items)
            End Using
        End Sub

        ' With fewer than two selected, bulk show and hide do nothing.
        <Fact>
        Public Sub OneSelectedDrawingIsNotHiddenInBulk()
            Dim graphics = Scene()
            Using f As New frmReferenceManager()
                f.Show()
                f.ListBox1.SetSelected(0, True)
                f.btnHide.PerformClick()
                Assert.True(graphics(1).GraphicChecked)
            End Using
        End Sub

    End Class

End Namespace
