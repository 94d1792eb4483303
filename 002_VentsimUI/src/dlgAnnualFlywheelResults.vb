Imports VentsimData
Imports VentsimObjects
Imports VentsimSimulation
Imports CyreVan

''' <summary>
''' This dialog shows the annual flywheel results for one airway, with summary temperatures on the
''' left and six charts on tabs.
''' </summary>
Public Class dlgAnnualFlywheelResults

    Public isCurrent As Boolean
    Public editSelection As Integer

    Private sFilePath As String
    Private lPrevSim As Object

#Region " Global Routines "

    Private Sub AnnualResultsForm_Closing(sender As Object, e As EventArgs) Handles MyBase.Closed
    End Sub

    Private Sub EscapeDialogHandler() Handles Me.Disposed
        btnClose.Focus()
    End Sub

    Private Sub LoadData() Handles MyBase.Load
        Me.ToolTip1.IsBalloon = True

    End Sub

    Private Sub dlgAnnualFlywheelResults_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Close()
    End Sub

    ''' <summary>
    ''' This refills every result box and all six charts from ClsSimulation.annualFlywheelData.
    ''' </summary>
    Public Sub UpdateData(Optional KeepCurrentStatus As Boolean = False)

        With ClsSimulation.annualFlywheelData

            ' Fetched first, so the boxes and the charts show the same results.
            ClsSimulation.GetAnnualFlywheelResults(ClsSimulation.annualFlywheelData)

            'Update text information for simulation and airway 
            lblTemperatureUnits1.Text = "(" & ClsTemperature.Units & ")"
            ' The unit labels are reset on every refresh, so they follow the current temperature
            ' units.
            lblTemperatureUnits2.Text = "(" & ClsTemperature.Units & ")"
            lblTemperatureUnits3.Text = "(" & ClsTemperature.Units & ")"
            lblTemperatureUnits4.Text = "(" & ClsTemperature.Units & ")"
            lblTemperatureUnits5.Text = "(" & ClsTemperature.Units & ")"
            lblTemperatureUnits6.Text = "(" & ClsTemperature.Units & ")"
            lblTemperatureUnits7.Text = "(" & ClsTemperature.Units & ")"
            lblTemperatureUnits8.Text = "(" & ClsTemperature.Units & ")"

            ' Clearing first means that if a later assignment throws, the boxes are left blank
            ' rather than showing values from the previous refresh.
            txtSimTempDB.Text = ""
            txtSimTempWB.Text = ""
            txtFlywheelMaxDB.Text = ""
            txtFlywheelMaxWB.Text = ""
            txtFlywheelMinDB.Text = ""
            txtFlywheelMinWB.Text = ""
            txtFlywheelVarDB.Text = ""
            txtFlywheelVarWB.Text = ""
            txtFlywheelPhaseLag.Text = ""

#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            txtSimTempDB.Text = ClsTemperature.TempValue(ClsSimulation.annualFlywheelData.DryBulbColdestOrientationTemperature)
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.
#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            txtSimTempWB.Text = ClsTemperature.TempValue(ClsSimulation.annualFlywheelData.WetBulbColdestOrientationTemperature)
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.

#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            txtFlywheelMaxDB.Text = ClsTemperature.TempValue(ClsSimulation.annualFlywheelData.AnnualDryBulbMaximumTemperature)
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.
#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            txtFlywheelMaxWB.Text = ClsTemperature.TempValue(ClsSimulation.annualFlywheelData.AnnualWetBulbMaximumTemperature)
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.
#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            txtFlywheelMinDB.Text = ClsTemperature.TempValue(ClsSimulation.annualFlywheelData.AnnualDryBulbMinimumTemperature)
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.
#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            txtFlywheelMinWB.Text = ClsTemperature.TempValue(ClsSimulation.annualFlywheelData.AnnualWetBulbMinimumTemperature)
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.
#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            txtFlywheelVarDB.Text = ClsTemperature.TempDifference(ClsSimulation.annualFlywheelData.AnnualDryBulbColdestOrientationTemperatureVariance)
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.
#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            txtFlywheelVarWB.Text = ClsTemperature.TempDifference(ClsSimulation.annualFlywheelData.AnnualWetBulbColdestOrientationTemperatureVariance)
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.
#Disable Warning BC42016 ' Conversion from 'Double' to 'String'.
            ' The lag time is in hours, so it is not passed through TempValue like the temperature
            ' fields.
            txtFlywheelPhaseLag.Text = ClsSimulation.annualFlywheelData.AnnualAirwayLagTime
#Enable Warning BC42016 ' Conversion from 'Double' to 'String'.

            ' Update Charts
            UpdateChartTemperatureDistribution(ClsSimulation.annualFlywheelData)
            ' ToList copies the alpha values, so the chart binds to a snapshot and not to the
            ' shared simulation data.
            Dim lWorkingAlphaList As List(Of Single) = ClsSimulation.annualFlywheelData.AlphaList?.ToList()
            UpdateChartAirflowDistribution(lWorkingAlphaList)
            ' This is a second copy for the heat chart, so the airflow and heat charts never share
            ' one list instance.
            Dim lAlphaListUpdated As List(Of Single) = lWorkingAlphaList?.ToList()
            UpdateChartHeatDistribution(lAlphaListUpdated, ClsSimulation.annualFlywheelData.AnnualWetBulbTemperature?.ToList())

            ' Reads averaged flywheel distribution from annual results database if the AnnualPreserveFlywheelData option is enabled
            ' Realization selected option in the averaged result tab will overwrite with FlywheelRealizationResult
            ' Refer to ClsSimulation.UpdateFlywheelResultType
            If ClsSimulation.annualFlywheelData.AnnualPreserveFlywheelData AndAlso ClsSimulation.annualFlywheelData.FlywheelResultType = FlywheelResultMode.AnnualAveragedResult Then
                UpdateChartEnergyContent(ClsSimulation.annualFlywheelData.HeatDistribution)
                UpdateChartCost(ClsSimulation.annualFlywheelData.CoolerDistribution)
                UpdateChartFuel(ClsSimulation.annualFlywheelData.FuelUse)
            Else
                ' This new FlywheelResult is passed to GenerateHour on the path below, and the
                ' three charts read whatever it holds afterwards.
                Dim lFlywheelHour As New FlywheelResult
                ' A stored realization result is reused only when the preserve flag is on and the
                ' result exists; otherwise the hour is generated again from the realization's
                ' month, day and hour.
                If ClsSimulation.annualFlywheelData.AnnualPreserveFlywheelData AndAlso Not ClsSimulation.annualFlywheelData.FlywheelRealizationResult Is Nothing Then
                    lFlywheelHour = ClsSimulation.annualFlywheelData.FlywheelRealizationResult
                Else
                    Dim lFlywheelRealization As AnnualFlywheelDateRealzDataType = ClsSimulation.annualFlywheelData.AnnualFlywheelRealization
                    ClsSimulation.GenerateHour(lFlywheelRealization.month, lFlywheelRealization.day, lFlywheelRealization.hour, lFlywheelHour)
                End If
                UpdateChartEnergyContent(lFlywheelHour.FlywheelHeatDistribution)
                UpdateChartCost(lFlywheelHour.CoolerDistribution)
                UpdateChartFuel(lFlywheelHour.FuelUse)
            End If
        End With
    End Sub

    Private Sub UpdateChartTemperatureDistribution(ByVal lAnnualFlywheelDataType As AnnualFlywheelDataType)

        Dim lAnnualDryBulbTemp = lAnnualFlywheelDataType.AnnualDryBulbTemperature?.ToList ' Wrap in a list to enable serialization
        Dim lAnnualWetBulbTemp = lAnnualFlywheelDataType.AnnualWetBulbTemperature?.ToList ' Wrap in a list to enable serialization

        ' Update chart overview with temp info
        ChartAnnTemp.Series(0).Points.DataBindY(lAnnualDryBulbTemp)
        ChartAnnTemp.Series(1).Points.DataBindY(lAnnualWetBulbTemp)

        For Idx As Integer = 0 To ChartAnnTemp.ChartAreas.Count - 1

            With ChartAnnTemp.ChartAreas(Idx)  ' Main Distribution Chart Area

                Dim acAxis As DataVisualization.Charting.Axis
                acAxis = .AxisY

                acAxis.IntervalOffset = 0
                acAxis.IsStartedFromZero = True
                acAxis.IsMarginVisible = 0

                ' Labels show one decimal place followed by the temperature units.
                .AxisY.LabelStyle.Format = "{0.0} " & ClsVentsim.pcTemperatureUnits

                .AxisX.IsStartedFromZero = True
                .AxisY.IsStartedFromZero = True
                .AxisY.IsMarginVisible = False

                .AxisY.MajorGrid.Enabled = False
                .AxisY.MajorTickMark.Enabled = True
                .AxisY.MinorGrid.Enabled = False

#Disable Warning BC42016 ' Conversion from 'Single' to 'Double'.
                ' The X span of every chart follows the HeatDistribution count, even when the
                ' bound series comes from another list.
                .AxisX.Maximum = ClsSimulation.annualFlywheelData.HeatDistribution?.Count()
#Enable Warning BC42016 ' Conversion from 'Single' to 'Double'.
#Disable Warning BC42016 ' Conversion from 'Single' to 'Double'.
                ' The Y range runs from the lowest wet bulb to the highest dry bulb, which covers
                ' both series because wet bulb never exceeds dry bulb.
                .AxisY.Maximum = ClsSimulation.annualFlywheelData.AnnualDryBulbMaximumTemperature
#Enable Warning BC42016 ' Conversion from 'Single' to 'Double'.
#Disable Warning BC42016 ' Conversion from 'Single' to 'Double'.
                .AxisY.Minimum = ClsSimulation.annualFlywheelData.AnnualWetBulbMinimumTemperature
#Enable Warning BC42016 ' Conversion from 'Single' to 'Double'.

            End With

            ChartAnnTemp.Invalidate()
            ChartAnnTemp.Refresh()

        Next

    End Sub

    Private Sub UpdateChartAirflowDistribution(ByVal aAlphaList As List(Of Single))

        ' Fill Airflow Chart
        ChartAnnAirflow.Series(0).Points.DataBindY(aAlphaList)

        For Idx As Integer = 0 To ChartAnnAirflow.ChartAreas.Count - 1

            With ChartAnnAirflow.ChartAreas(Idx)

                .AxisX.IsStartedFromZero = True
                .AxisY.IsStartedFromZero = True
                .AxisY.IsMarginVisible = False

                .AxisY.MajorGrid.Enabled = False
                .AxisY.MajorTickMark.Enabled = True
                .AxisY.MinorGrid.Enabled = False

#Disable Warning BC42016 ' Conversion from 'Single' to 'Double'.
                .AxisX.Maximum = ClsSimulation.annualFlywheelData.HeatDistribution?.Count()
#Enable Warning BC42016 ' Conversion from 'Single' to 'Double'.

            End With

            ChartAnnAirflow.Invalidate()
            ChartAnnAirflow.Refresh()

        Next

    End Sub

    Private Sub UpdateChartHeatDistribution(ByVal AlphaList As List(Of Single), ByVal WbtList As List(Of Single))

        ' Fill Energy Limitation Chart

        ChartAnnHeatAdded.Series(0).Points.DataBindY(AlphaList)  ' Mass Flow Rate
        ' Series(1) is not bound here, so it keeps whatever points it already has.
        ChartAnnHeatAdded.Series(2).Points.DataBindY(WbtList)  ' WBT

        For Idx As Integer = 0 To ChartAnnHeatAdded.ChartAreas.Count - 1

            With ChartAnnHeatAdded.ChartAreas(Idx)

                .AxisX.IsStartedFromZero = True
                .AxisY.IsStartedFromZero = True
                .AxisY.IsMarginVisible = False

                .AxisY.MajorGrid.Enabled = False
                .AxisY.MajorTickMark.Enabled = True
                .AxisY.MinorGrid.Enabled = False

#Disable Warning BC42016 ' Conversion from 'Single' to 'Double'.
                .AxisX.Maximum = ClsSimulation.annualFlywheelData.HeatDistribution?.Count()
#Enable Warning BC42016 ' Conversion from 'Single' to 'Double'.

            End With

        Next

    End Sub


    ''' <summary>
    ''' Each tuple in the list gives one X point, and the X axis is capped at the HeatDistribution
    ''' count.
    ''' </summary>
    Private Sub UpdateChartEnergyContent(lHeatDistribution As List(Of Tuple(Of Single, Single, Single, Single)))

        ' Fill Energy Limitation Chart

        ChartEnergyContent.Series(0).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item2).ToList)  ' Wall Energy
        ChartEnergyContent.Series(1).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item3).ToList)  ' Water Energy
        ChartEnergyContent.Series(2).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item4).ToList)  ' Moisture Energy
        ChartEnergyContent.Series(3).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item1).ToList)  ' Total Heat Added

        For Idx As Integer = 0 To ChartEnergyContent.ChartAreas.Count - 1

            With ChartEnergyContent.ChartAreas(Idx)

                .AxisX.IsStartedFromZero = True
                .AxisY.IsStartedFromZero = True
                .AxisY.IsMarginVisible = False
                .AxisY.LabelStyle.Format = "{0,0} BTU/min"
                .AxisY.MajorGrid.Enabled = False
                .AxisY.MajorTickMark.Enabled = True
                .AxisY.MinorGrid.Enabled = False

                .AxisX.Minimum = 0
                ' An interval of 1 gives one axis step per point.
                .AxisX.Interval = 1
                .AxisX.Maximum = ClsSimulation.annualFlywheelData.HeatDistribution?.Count()

            End With

            ChartEnergyContent.Invalidate()
            ChartEnergyContent.Refresh()

        Next
    End Sub

    Private Sub UpdateChartFuel(lHeatDistribution As List(Of Tuple(Of Single, Single, Single, Single)))

        ' Fill Energy Limitation Chart
        ChartAnnFuel.Series(0).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item1).ToList)  ' Net Fuel
        ChartAnnFuel.Series(1).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item2).ToList)  ' Exhaust Waste      
        ChartAnnFuel.Series(2).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item3).ToList)  ' Total Fuel

        For Idx As Integer = 0 To ChartAnnFuel.ChartAreas.Count - 1

            With ChartAnnFuel.ChartAreas(Idx)

                .AxisX.IsStartedFromZero = True
                .AxisY.IsStartedFromZero = True
                .AxisY.IsMarginVisible = False
                .AxisY.LabelStyle.Format = "{0,0} GJ"
                .AxisY.MajorGrid.Enabled = False
                .AxisY.MajorTickMark.Enabled = True
                .AxisY.MinorGrid.Enabled = False

                .AxisX.Minimum = 0
                .AxisX.Interval = 1
                .AxisX.Maximum = ClsSimulation.annualFlywheelData.HeatDistribution?.Count()

            End With

            ChartAnnFuel.Invalidate()
            ChartAnnFuel.Refresh()

        Next
    End Sub

    Private Sub UpdateChartCost(lHeatDistribution As List(Of Tuple(Of Single, Single, Single, Single)))

        ' Fill Energy Limitation Chart
        ChartAnnCoolerCost.Series(0).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item1).ToList)  ' Initial Cost
        ChartAnnCoolerCost.Series(1).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item2).ToList)  ' Electric Cost
        ChartAnnCoolerCost.Series(2).Points.DataBindY(lHeatDistribution.Select(Function(x) x.Item3).ToList)  ' Total Cost

        For Idx As Integer = 0 To ChartAnnCoolerCost.ChartAreas.Count - 1

            With ChartAnnCoolerCost.ChartAreas(Idx)

                .AxisX.IsStartedFromZero = True
                .AxisY.IsStartedFromZero = True
                .AxisY.IsMarginVisible = False
                .AxisY.LabelStyle.Format = "{0,0} `/min"
                .AxisY.MajorGrid.Enabled = False
                .AxisY.MajorTickMark.Enabled = True
                .AxisY.MinorGrid.Enabled = False

                .AxisX.Minimum = 0
                .AxisX.Interval = 1
                .AxisX.Maximum = ClsSimulation.annualFlywheelData.HeatDistribution?.Count()

            End With

            ChartAnnCoolerCost.Invalidate()
            ChartAnnCoolerCost.Refresh()
        Next
    End Sub

#End Region

#Region "Button Routines"

    ''' <summary>
    ''' btnUpdate is also the AcceptButton, so pressing Enter runs this refresh as well.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        UpdateData()

    End Sub

    Private Sub btnCopyToClipboard_Click(sender As Object, e As EventArgs) Handles btnCopyToClipboard.Click

        ' The tab and its index are captured here and passed on together, so the helper gets both
        ' values from the same moment.
        Dim selectedTab As TabPage = GraphTabs.SelectedTab ' Capture the selected tab
        Dim selectedTabIndex As Integer = GraphTabs.SelectedIndex ' Capture the selected tab index

        CopyToClipboardHelper(sender, selectedTab, selectedTabIndex)

    End Sub

    Private Sub btnImageForm_Click(sender As Object, e As EventArgs) Handles btnImageForm.Click

        Dim selectedTab As TabPage = GraphTabs.SelectedTab ' Capture the selected tab

        ' The chart on the active tab is drawn from its origin at its current on-screen size.
        dlgImage.TakeBitmap = ChartImage(selectedTab)

        ' The image dialog is always opened at a fixed size of 449 by 466, whatever the chart
        ' size.
        dlgImage.Size = New System.Drawing.Size(449, 466)
        dlgImage.ShowDialog(Me)

    End Sub
#End Region

End Class
