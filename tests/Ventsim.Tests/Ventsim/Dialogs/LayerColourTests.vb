Imports Xunit
Imports Ventsim

Namespace Ventsim.Dialogs

    ''' <summary>The layer grid shows each layer's colour and on/off state.</summary>
    <Collection("MainWindow")>
    Public Class LayerColourTests

        ' One row per height layer, with its colour and its on box; Highlight turns every
        ' layer back on.
        <Fact>
        Public Sub GridShowsTheLayersAndHighlightTurnsThemOn()
            heightLayers.Clear()
            heightLayers.Add(New frmLayerColor.Layer With {.layerColor = Color.Red})
            heightLayers.Add(New frmLayerColor.Layer With {.layerColor = Color.Blue})
            heightLayers(1).toggleLayer()
            Using f As New frmLayerColor()
                f.layerTypeDescriptor = typ_Height
                f.Show()
                Assert.Equal("Height Layers", f.Text)
                Assert.Equal(2, f.DataGridLayer.RowCount)
                f.UpdateInfo()
                Assert.Equal(Color.Blue, f.DataGridLayer.Item(1, 1).Style.BackColor)
                Assert.Equal(False, f.DataGridLayer.Item(2, 1).Value)
                f.ShowAllToolStripMenuItem.PerformClick()
                Assert.True(heightLayers(1).layerOn)
                Assert.Equal(True, f.DataGridLayer.Item(2, 1).Value)
            End Using
        End Sub

    End Class

End Namespace
