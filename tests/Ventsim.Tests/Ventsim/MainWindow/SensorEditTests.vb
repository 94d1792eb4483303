Imports Xunit

Namespace Ventsim.MainWindow

    ''' <summary>J46: the sensor editor fills itself from the sensor it is given.</summary>
    <Collection("MainWindow")>
    Public Class SensorEditTests

        ' An alarm limit that is Nothing leaves its alarm unticked and its box empty; the default
        ' reading shows in its own unit system, and the comment and name come across.
        <Fact>
        Public Sub AssigningASensorFillsTheForm()
            Dim sensor As New Global.QualaTro.TypeVentsimSensor With {.ID = 12, .SensorName = "Decline fan", .Alarm_Low = 2.5F, .Comment = "north"}
            sensor.Default_Reading.Value = 4.5
            sensor.Default_Reading.Units.MetricSymbol = "m/s"
            sensor.Default_Reading.Units.ImperialSymbol = "fpm"
            sensor.Default_Reading.UnitsOfMeasurement = Global.QualaTro.UnitsOfMeasurement.Imperial
            Using f As New frmSensorEdit()
                f.SelectedItem = sensor
                Assert.Equal("12,", f.LblNumber.Text)
                Assert.Equal("Decline fan", f.txtDescription.Text)
                Assert.True(f.chkAlarmLow.Checked)
                Assert.Equal(2.5F.ToString(), f.txtAlarmLow.Text)
                Assert.False(f.chkAlarmHigh.Checked)
                Assert.Equal("", f.txtAlarmHigh.Text)
                Assert.Equal(4.5.ToString(), f.txtDefault.Text)
                Assert.Equal(1, f.cmbMetricImperial.SelectedIndex)
                Assert.Equal("fpm", f.cmbUnitType.Text)
                Assert.Equal("north", f.txtComment.Text)
                Assert.Equal(12, f.cmbSensorID.SelectedItem)
            End Using
        End Sub

    End Class

End Namespace
