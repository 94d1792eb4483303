Imports Xunit
Imports VentsimUI

Namespace Vms
    ''' <summary>The units the DXF import starts with, and where the import and station forms put their controls.</summary>
    Public Class ImportAndStationFormTests

        ' Drawings in feet open the import with Imperial selected.
        <Fact>
        Public Sub DxfImportSelectsTheDrawingsUnits()
            Dim importer As New DxfFilesImporter()
            importer.Scaleom.Units = Workspace.ScaleUnits.Feet
            Using f As New frmImport(importer)
                Assert.True(f.rbImperial.Checked)
                Assert.False(f.rbMetric.Checked)
            End Using
        End Sub

        ' Cancel lies inside its group, the scale label in its own cell, and OK clear of the
        ' drive box.
        <Fact>
        Public Sub ImportAndStationControlsLieWhereTheUserCanReachThem()
            Using f As New frmImportDataMine()
                f.Show()
                Assert.True(f.Cancel.Bottom <= f.grpCoord.ClientSize.Height)
                Assert.Equal(New TableLayoutPanelCellPosition(2, 0), f.TableLayoutPanel2.GetPositionFromControl(f.lblScale))
            End Using
            Dim stations As New DataSet()
            Dim t = stations.Tables.Add("Stations")
            For Each c In {"StationName", "Description", "Location", "StationGroup", "Level", "Stope", "Grid", "Drive", "RecordedBy"}
                t.Columns.Add(c)
            Next
            t.Columns.Add("StationID", GetType(Integer))
            t.Columns.Add("Temporary", GetType(Boolean))
            Using f As New frmNewVentlogStation("", 3, stations)
                f.Show()
                Assert.False(f.cmdOK.Bounds.IntersectsWith(f.DriveVal.Bounds))
                Assert.True(f.cmdOK.Bottom <= f.ClientSize.Height)
            End Using
        End Sub
    End Class
End Namespace
