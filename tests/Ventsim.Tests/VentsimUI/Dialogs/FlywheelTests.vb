Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The flywheel and airflow confidence progress dialogs.</summary>
    Public Class FlywheelTests

        ' The last progress dialog is closed by hiding it with its cancel button disabled; a later
        ' progress update shows it again.
        <Fact>
        Public Sub FlywheelProgressHidesAtTheEndAndShowsOnUpdate()
            Using d As New dlgAnnualFlywheel()
                d.Show()
                d.closeEnd()
                Assert.False(d.Visible)
                Assert.False(d.Cancel_Button.Enabled)
                d.updateProgressBar()
                Assert.True(d.Visible)
            End Using
        End Sub

        ' Finishing before the trials are done leaves the dialog open and brings the cancel
        ' dialog forward; once continued, closing the progress closes the dialog.
        <Fact>
        Public Sub AirflowConfidenceClosesOnlyWhenNoTrialsAreRunning()
            Using d As New dlgAirflowConfidence()
                d.Show()
                d.CloseEnd()
                d.closeProgressBar(Nothing, EventArgs.Empty)
                Assert.False(d.IsDisposed)
                Assert.True(d.Visible)
            End Using
            Using d As New dlgAirflowConfidence()
                d.Show()
                d.closeProgressBar(Nothing, EventArgs.Empty)
                Assert.True(d.IsDisposed)
            End Using
        End Sub

        ' The result boxes take the temperatures in the model's units, and each chart series the
        ' list it charts; the X axes span the heat distribution's points.
        <Fact>
        Public Sub ResultsFillTheBoxesAndChartSeries()
            Dim heat = Enumerable.Range(1, 4).Select(Function(i) Tuple.Create(CSng(i * 10), CSng(i), CSng(i * 2), CSng(i * 3))).ToList()
            ClsSimulation.annualFlywheelData = New AnnualFlywheelDataType With {
                .DryBulbColdestOrientationTemperature = 20.5F, .AnnualWetBulbMinimumTemperature = 8, .AnnualDryBulbMaximumTemperature = 31,
                .AnnualAirwayLagTime = 3, .AnnualPreserveFlywheelData = True, .FlywheelResultType = FlywheelResultMode.AnnualAveragedResult,
                .AnnualDryBulbTemperature = New List(Of Single) From {10, 12, 14}, .AnnualWetBulbTemperature = New List(Of Single) From {8, 9, 10},
                .AlphaList = New List(Of Single) From {1, 2, 3}, .HeatDistribution = heat, .CoolerDistribution = heat, .FuelUse = heat}
            Using d As New dlgAnnualFlywheelResults()
                d.UpdateData()
                Assert.Equal({"20.5", "3", "(C)"}, {d.txtSimTempDB.Text, d.txtFlywheelPhaseLag.Text, d.lblTemperatureUnits1.Text})
                ' The charts are read late-bound, as the tests do not reference the chart assembly.
                Dim chartOf = Function(name As String) GetType(dlgAnnualFlywheelResults).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                Dim temp As Object = chartOf("ChartAnnTemp")
                Dim values = Function(chart As String, series As Integer) DirectCast(chartOf(chart).Series(series).Points, IEnumerable).Cast(Of Object)().Select(Function(p) CDbl(p.YValues(0))).ToArray()
                Assert.Equal({10.0, 12.0, 14.0}, values("ChartAnnTemp", 0))
                Assert.Equal({8.0, 9.0, 10.0}, values("ChartAnnHeatAdded", 2))
                Assert.Equal({10.0, 20.0, 30.0, 40.0}, values("ChartEnergyContent", 3))
                Assert.Equal(4.0, CDbl(temp.ChartAreas(0).AxisX.Maximum))
                Assert.Equal({8.0, 31.0}, {CDbl(temp.ChartAreas(0).AxisY.Minimum), CDbl(temp.ChartAreas(0).AxisY.Maximum)})
            End Using
        End Sub

        ' With no alpha list yet, the refresh still fills the charts after the alpha charts.
        <Fact>
        Public Sub ResultsWithoutAlphaListStillFillTheEnergyChart()
            Dim heat = Enumerable.Range(1, 2).Select(Function(i) Tuple.Create(CSng(i * 10), CSng(i), CSng(i * 2), CSng(i * 3))).ToList()
            ClsSimulation.annualFlywheelData = New AnnualFlywheelDataType With {
                .AlphaList = Nothing, .AnnualPreserveFlywheelData = True, .FlywheelResultType = FlywheelResultMode.AnnualAveragedResult,
                .HeatDistribution = heat, .CoolerDistribution = heat, .FuelUse = heat}
            Using d As New dlgAnnualFlywheelResults()
                d.UpdateData()
                Dim energy As Object = GetType(dlgAnnualFlywheelResults).GetProperty("ChartEnergyContent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                Assert.Equal(2, CInt(energy.Series(3).Points.Count))
            End Using
        End Sub

        ' A variance is a difference: in imperial units 3.5 C shows as 6.3 F. Image Form shows the
        ' chart on the selected tab, here Fuel.
        <Fact>
        Public Sub ImperialVarianceIsADifferenceAndImageFormShowsTheSelectedChart()
            ClsSimulation.annualFlywheelData = New AnnualFlywheelDataType With {.AnnualDryBulbColdestOrientationTemperatureVariance = 3.5F}
            Old_UnitsConversion.metricUnits = False
            Try
                Using d As New dlgAnnualFlywheelResults()
                    d.Show()
                    d.btnUpdate.PerformClick()
                    Assert.Equal("6.3", d.txtFlywheelVarDB.Text)
                    Dim fuel As Object = GetType(dlgAnnualFlywheelResults).GetProperty("ChartAnnFuel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                    fuel.BackColor = Color.Lime
                    d.GraphTabs.SelectedTab = d.TabFuel
                    Dim shown As Bitmap = Nothing
                    Dim closer As New Timer With {.Interval = 100, .Enabled = True}
                    AddHandler closer.Tick, Sub()
                                                Dim image = Application.OpenForms.OfType(Of dlgImage)().FirstOrDefault()
                                                If image Is Nothing OrElse Not image.Visible Then Return
                                                closer.Stop()
                                                shown = image.TakeBitmap
                                                image.Close()
                                            End Sub
                    d.btnImageForm.PerformClick()
                    Assert.Equal(Color.Lime.ToArgb(), shown.GetPixel(2, 2).ToArgb())
                End Using
            Finally
                Old_UnitsConversion.metricUnits = True
            End Try
        End Sub
        ' Shown again after the end, the progress can be cancelled again.
        <Fact>
        Public Sub FlywheelProgressShownAgainCanBeCancelled()
            Using d As New dlgAnnualFlywheel()
                d.Show()
                d.closeEnd()
                d.updateProgressBar()
                Assert.True(d.Cancel_Button.Enabled)
                d.Cancel_Button.PerformClick()
                Assert.False(d.Visible)
            End Using
        End Sub

    End Class
End Namespace
