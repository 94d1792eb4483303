Imports Xunit

Namespace Ventsim.MainWindow

    ''' <summary>The sensor editor fills itself from the sensor it is given.</summary>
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

        Private Shared Function Sensor(low As Single?) As Global.QualaTro.TypeVentsimSensor
            Dim s As New Global.QualaTro.TypeVentsimSensor With {.ID = 3, .SensorName = "Shaft", .Alarm_Low = low}
            s.Default_Reading.Units.MetricSymbol = "m/s"
            s.Default_Reading.Units.ImperialSymbol = "fpm"
            Return s
        End Function

        ' A sensor with no low alarm shows an empty limit, not the one of the sensor shown before;
        ' choosing imperial shows the imperial unit.
        <Fact>
        Public Sub NextSensorAndUnitSystemShowTheirOwnText()
            Using f As New frmSensorEdit()
                f.SelectedItem = Sensor(2.5F)
                f.SelectedItem = Sensor(Nothing)
                Assert.Equal("", f.txtAlarmLow.Text)
                Assert.Equal("m/s", f.cmbUnitType.Text)
                f.cmbMetricImperial.SelectedIndex = 1
                Assert.Equal("fpm", f.cmbUnitType.Text)
            End Using
        End Sub

        ' Unticking the low alarm and answering Yes on closing turns the sensor's low alarm off.
        <Fact>
        Public Sub YesOnClosingSavesTheAlarms()
            Dim s = Sensor(2.5F)
            Using f As New frmSensorEdit()
                f.SelectedItem = s
                f.Show()
                f.chkAlarmLow.Checked = False
                f.ChangeMade = True
                Using yes As New Timer With {.Interval = 50}
                    AddHandler yes.Tick, Sub() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "MessageBoxForm")?.Controls.OfType(Of Button)().First(Function(b) b.Text.Contains("Yes")).PerformClick()
                    yes.Start()
                    f.Close()
                End Using
                Assert.Null(s.Alarm_Low)
            End Using
        End Sub

        ' Cancelling the save question keeps the editor open and in view.
        <Fact>
        Public Sub CancelledCloseKeepsTheEditorShown()
            Using f As New frmSensorEdit()
                f.SelectedItem = Sensor(Nothing)
                f.Show()
                f.ChangeMade = True
                Assert.Equal({"Do you wish to save?"}, ShownMessages(Sub() f.Close()))
                Assert.True(f.Visible)
                Assert.False(f.IsDisposed)
            End Using
        End Sub

    End Class

End Namespace
