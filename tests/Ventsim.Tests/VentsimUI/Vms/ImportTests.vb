Imports Xunit
Imports VentsimUI

Namespace Vms
    ''' <summary>The DXF import options and the DataMine import's unit switch.</summary>
    Public Class ImportTests

        ' Centrelines only: the solid and surface options are hidden; a 2D drawing offers 2D and
        ' no Z offset; the layer, merge and wireframe boxes drive the boxes that follow them.
        <Fact>
        Public Sub DxfOptionsFollowWhatTheFilesHold()
            Dim importer As New DxfFilesImporter()
            importer.CntobjLineModels.Add(New TEIGHA.Data())
            importer.Scaleom.Factor = 2.5D
            Using f As New frmImport(importer)
                f.Show()
                Assert.False(f.chkImportSolids.Visible)
                Assert.False(f.grpSurfaces.Visible)
                Assert.True(f.grpCentreline.Visible)
                Assert.Equal(2.5D, f.nmScale.Value)
                Assert.True(f.Check2D.Visible And f.Check2D.Checked)
                Assert.False(f.TxtZOffset.Visible)

                f.chkLayers.Items.AddRange({"A", "B"})
                f.ChkAllLayers.Checked = False
                Assert.True(f.chkLayers.Enabled)
                Assert.Equal(2, f.chkLayers.CheckedItems.Count)
                f.ChkAllLayers.Checked = True
                Assert.Equal(0, f.chkLayers.CheckedItems.Count)

                f.ChkMergeSolids.Checked = True
                Assert.True(f.chkImportSolids.Checked)
                Assert.False(f.chkWireframedOnly.Checked)
                Assert.False(f.chkImportCentreLines.Checked Or f.chkImportCentreLines.Enabled)
            End Using
        End Sub

        ' Solids hide the wireframe and centreline options; a 3D drawing offers the Z offset.
        <Fact>
        Public Sub DxfOptionsForSolidsIn3D()
            Dim importer As New DxfFilesImporter() With {.ComponentsIs3D = True}
            importer.SolidModels.Add(New TEIGHA.Data())
            Using f As New frmImport(importer)
                f.Show()
                Assert.False(f.chkWireframedOnly.Visible Or f.grpCentreline.Visible)
                Assert.True(f.grpSurfaces.Visible)
                Assert.False(f.Check2D.Visible)
                Assert.True(f.TxtZOffset.Visible)
            End Using
        End Sub

        ' Imperial converts the offsets to feet and presets the scale; metric converts them back.
        ' A box that is not a number converts as 0.
        <Fact>
        Public Sub DataMineUnitSwitchConvertsTheOffsets()
            Using f As New frmImportDataMine()
                f.Show()
                f.TxtXOffset.Text = "10"
                f.TxtYOffset.Text = "abc"
                f.rbImperial.Checked = True
                Assert.Equal("Scale (ft)", f.lblScale.Text)
                Assert.Equal(0.305D, f.nmScale.Value)
                Assert.Equal((32.808).ToString(), f.TxtXOffset.Text)
                Assert.Equal("0", f.TxtYOffset.Text)
                f.rbMetric.Checked = True
                Assert.Equal("Scale (m)", f.lblScale.Text)
                Assert.Equal(1D, f.nmScale.Value)
                Assert.Equal("10", f.TxtXOffset.Text)
            End Using
        End Sub

    End Class
End Namespace
