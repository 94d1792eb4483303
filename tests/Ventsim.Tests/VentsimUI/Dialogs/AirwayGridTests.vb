Imports Xunit
Imports VentsimUI
Imports QualaTro

Namespace Dialogs
    ''' <summary>The airway grid builder's pillar settings and total width.</summary>
    Public Class AirwayGridTests

        ' Only bodies with a pillar spacing are listed; choosing one takes its airway size, and the
        ' total width is twice the spacing for each layer (2 x 2 x 3 = 12).
        <Fact>
        Public Sub PillarDefinitionGivesTheTotalWidth()
            frmMain.AirwayBodies = New List(Of AirwayBody) From {
                New AirwayBody With {.Name = "Drive", .AirwayWidth = 4, .AirwayHeight = 3},
                New AirwayBody With {.Name = "Pillar", .AirwayWidth = 5.5F, .AirwayHeight = 3.2F, .PillarToPillar = 2}}
            Using d As New dlgBuildAirwayGrid(New PointThreeD(), 45, 0)
                d.Show()
                Assert.Equal(45D, d.nmOrientation.Value)
                Assert.Equal({"Pillar"}, d.cmbPillarDefinition.Items.Cast(Of Object).Select(Function(i) i.ToString()))
                Assert.Equal("", d.txtTotalWidth.Text)
                d.nmLayers.Value = 3
                d.cmbPillarDefinition.SelectedIndex = 0
                Assert.Equal({5.5D, 3.2D, 2D}, {d.nmAirwayWidth.Value, d.nmAirwayHeight.Value, d.nmWidthLeft.Value})
                Assert.Equal(12.0.ToString("N2"), d.txtTotalWidth.Text)
                d.nmLayers.Value = 1
                d.nmWidthLeft.Value = 2.5D
                Assert.Equal(5.0.ToString("N2"), d.txtTotalWidth.Text)
            End Using
        End Sub
        ' The total width follows a change of the number of layers: 2 x 2 x 3 = 12.
        <Fact>
        Public Sub LayersChangeTheTotalWidth()
            frmMain.AirwayBodies = New List(Of AirwayBody) From {
                New AirwayBody With {.Name = "Pillar", .AirwayWidth = 5.5F, .AirwayHeight = 3.2F, .PillarToPillar = 2}}
            Using d As New dlgBuildAirwayGrid(New PointThreeD(), 0, 0)
                d.Show()
                d.cmbPillarDefinition.SelectedIndex = 0
                Assert.Equal(4.0.ToString("N2"), d.txtTotalWidth.Text)
                d.nmLayers.Value = 3
                Assert.Equal(12.0.ToString("N2"), d.txtTotalWidth.Text)
            End Using
        End Sub

    End Class
End Namespace
