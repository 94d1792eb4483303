Imports System.IO
Imports Xunit
Imports VentsimUI

Namespace Vms
    ''' <summary>The dynamic script dialog makes the script from the CSV beside the model and runs it on the model's sensors.</summary>
    Public Class DynamicScriptTests

        ' Steps at 0 and 10 minutes, read every 5 minutes with interpolation: S1 goes 10, 15, 20;
        ' S2 has one step and keeps its value. The Simulate line ticks the simulations it names.
        <Fact>
        Public Sub DialogMakesTheScriptFromTheCsvAndRunsIt()
            Dim folder = Path.Combine(Path.GetTempPath(), "dynamic-script")
            Directory.CreateDirectory(folder)
            File.WriteAllLines(Path.Combine(folder, "mine.csv"), {"Time,Sensor,Value", "Simulate,Airflow,Heat", "0,S1,10", "10,S1,20", "0,S2,5"})
            TheApp.CurrentModel.Path = Path.Combine(folder, "mine.vsm")
            Dim s1 As New Global.QualaTro.TypeVentsimSensor With {.Name = "S1"}
            Dim s2 As New Global.QualaTro.TypeVentsimSensor With {.Name = "S2"}
            gLoggersInVentsim.Clear()
            gLoggersInVentsim.AddRange({s1, s2})

            Using d As New dlgDynamicScript()
                d.Show()
                d.btnCreate.PerformClick()
                Assert.True(d.chkSimAirflow.Checked And d.chkSimHeat.Checked)
                Assert.False(d.chkSimGases.Checked Or d.chkSimDust.Checked)

                d.nmMonitorFrequency.Value = 5
                d.chkInterpolate.Checked = True
                d.btnRun.PerformClick()
                Assert.Equal("Run", d.btnRun.Text)
                Assert.Equal(300.0, s1.timeSeconds)
                Dim s1Values = rootLevelDynamicClass.Results.Select("Sensor = 'S1'").Select(Function(r) CDbl(r("Value")))
                Assert.Equal({10.0, 15.0, 20.0}, s1Values)
                Assert.Equal(20.0F, s1.DataTrue)
                Assert.Equal(5.0F, s2.DataTrue)
            End Using
        End Sub

        ' Before any script is made, Edit Sensors opens the list of the project's sensors.
        <Fact>
        Public Sub EditSensorsBeforeTheScriptIsMadeOpensTheSensorList()
            gLoggersInVentsim.Clear()
            gLoggersInVentsim.Add(New Global.QualaTro.TypeVentsimSensor With {.Name = "S1"})
            rootLevelDynamicClass = Nothing
            Using d As New dlgDynamicScript()
                d.Show()
                Dim shown = ShownMessages(Sub() d.btnEditSensors.PerformClick())
                Dim lists = System.Windows.Forms.Application.OpenForms.OfType(Of dlgSensorList)().ToList()
                lists.ForEach(Sub(f) f.Close())
                Assert.Empty(shown)
                Assert.Single(lists)
            End Using
        End Sub

    End Class
End Namespace
