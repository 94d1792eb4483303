Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The room editor's info tab and the gas liberation wizard.</summary>
    Public Class RoomDialogTests

        ' The info tab shows the results the simulation holds for the room's data index: the raw
        ' bulbs as given, the shown ones in deg F when the model is imperial, RH from the bulbs at
        ' the pressure, and the total power as sensible plus latent heat.
        <Fact>
        Public Sub EditRoomUpdateInfoShowsTheRoomResults()
            Dim sim As New VentilationSimulation()
            sim.RoomInfoValues(4) = New RoomInfo With {.AirChange = 6, .DryBulb = 20, .WetBulb = 20, .dq = 1.5, .P = 100000, .SensibleHeat = 12, .LatentHeat = 3}
            sim.CurrentDataValues((4, VentsimData.Data.ZF)) = -250
            Dim swatch As New Bitmap(4, 4)
            SimulationHelper.ActiveOrRunningGenericSimulation = sim
            ThisDocument.Pictures(0) = swatch
            Old_UnitsConversion.metricUnits = False
            Try
                Using d As New dlgEditRoom()
                    d.UpdateInfo(New VentsimObjects.Room With {.ObjectName = "Workshop", .DataIndex = 4})
                    Assert.Equal({"Workshop", "6", "-250", "20", "1.5", "100000", "68", "68", "100", "12", "3", "15", "4"},
                                 {d.txtName.Text, d.txtInfoAirChange.Text, d.HZ1.Text, d.HDBIn.Text, d.txtInfoQ.Text, d.txtInfoP.Text,
                                  d.HDBOut.Text, d.HWBOut.Text, CStr(Math.Round(CDbl(d.HRHOut.Text))), d.HSSOut.Text, d.HSLOut.Text, d.txtTotalPower.Text, d.txtIndexMain.Text})
                    Assert.Same(swatch, d.st1.Image)
                    Assert.Null(d.st2.Image)
                    Assert.Same(sim.RoomInfoValues(4), d.roomInfoEditControl.propertyGrid.SelectedObject)
                End Using
            Finally
                Old_UnitsConversion.metricUnits = True
                ThisDocument.Pictures(0) = Nothing
                SimulationHelper.ActiveOrRunningGenericSimulation = New VentilationSimulation()
            End Try
        End Sub

        ' On Load the Add link shows only when the simulation has gases, and the liberation rate
        ' takes three decimal places.
        <Fact>
        Public Sub GagWizardShowsAddOnlyWithGases()
            Try
                VentilationSimulation._gasDictionary = Nothing
                Using d As New dlgGagWizard()
                    d.Show()
                    Assert.False(d.cmdGasType2.Visible)
                    Assert.Equal(3, d.nmQuantity.DecimalPlaces)
                End Using
                VentilationSimulation._gasDictionary = New Dictionary(Of String, GasProperty) From {{"CH4", New GasProperty(Nothing, Nothing, "CH4")}}
                Using d As New dlgGagWizard()
                    d.Show()
                    Assert.True(d.cmdGasType2.Visible)
                End Using
            Finally
                VentilationSimulation._gasDictionary = Nothing
            End Try
        End Sub
    End Class
End Namespace
