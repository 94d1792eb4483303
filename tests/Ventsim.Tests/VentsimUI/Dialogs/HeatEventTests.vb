Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The heat event editor's fuel mix and fixed flow limits.</summary>
    Public Class HeatEventTests

        Private Class EventForm
            Inherits frmHeatEvent
            Public Sub FillFlowList()
                SetMassFlowCombo()
            End Sub
        End Class

        ' Fuel 3 holds 30% methane; with 0.2 typed in the second list the mix is (0.3 + 0.2) x 100 = 50,
        ' and the end value (50 + 0) x 100 = 5000.
        <Fact>
        Public Sub BurnListsMixTheFuelShares()
            fobj.Shares(3) = New Dictionary(Of eGasComponents, Double) From {{eGasComponents.CH4, 0.3}}
            Using f As New EventForm()
                f.Show()
                f.cmbBurnList2.Text = "0.2"
                f.cmbBurnList1.Items.Add(New DictionaryEntry("Methane mix", 3))
                f.cmbBurnList1.SelectedIndex = 0
                Assert.Equal(50D, f.nmBurnPart2.Value)
                Assert.Equal(5000D, f.nmBurnEnd.Value)
            End Using
        End Sub

        ' Mass flow greys the pressure as "To Atmosphere"; volume flow takes the pressure limit.
        <Fact>
        Public Sub FlowTypeSetsUnitsAndLimits()
            Using f As New EventForm()
                f.Show()
                f.FillFlowList()
                f.cmbMassVolumeFlow.SelectedIndex = eFlowConstantType.mass_flow_constant
                Assert.Equal({"kg/s", "To Atmosphere"}, {f.lblFixedFlow.Text, f.lblFixedPressure.Text})
                f.cmbMassVolumeFlow.SelectedIndex = eFlowConstantType.volume_flow_constant
                Assert.Equal({"m3/s^2", "Pressure"}, {f.lblFixedFlow.Text, f.lblFixedPressure.Text})
                Assert.Equal(UserUnit.maxPressure, f.nmFixedPresEnd.Maximum)
            End Using
        End Sub

        ' A fuel-constrained event hides the start temperatures and locks the end time.
        <Fact>
        Public Sub FuelConstrainedHidesStartTemperatures()
            Using f As New EventForm()
                f.Show()
                f.chkFuelConstrained.Checked = True
                Assert.False(f.nmDBStart.Visible)
                Assert.False(f.nmEndTime.Enabled)
                f.chkFuelConstrained.Checked = False
                Assert.True(f.nmDBStart.Visible)
            End Using
        End Sub
    End Class
End Namespace
