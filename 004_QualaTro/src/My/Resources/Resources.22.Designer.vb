Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property [Second]() As String
            Get
                Return ResourceManager.GetString("Second", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Secondary() As String
            Get
                Return ResourceManager.GetString("Secondary", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SecondaryDefaultLayer() As String
            Get
                Return ResourceManager.GetString("SecondaryDefaultLayer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SecondaryDefaultLayerDescription() As String
            Get
                Return ResourceManager.GetString("SecondaryDefaultLayerDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SecondaryFans() As String
            Get
                Return ResourceManager.GetString("SecondaryFans", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SecondaryLayer() As String
            Get
                Return ResourceManager.GetString("SecondaryLayer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SecondaryLayerToolTip() As String
            Get
                Return ResourceManager.GetString("SecondaryLayerToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SecondaryName() As String
            Get
                Return ResourceManager.GetString("SecondaryName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Seconds() As String
            Get
                Return ResourceManager.GetString("Seconds", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SectionLR() As String
            Get
                Return ResourceManager.GetString("SectionLR", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SectionUD() As String
            Get
                Return ResourceManager.GetString("SectionUD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SegmentSameSize() As String
            Get
                Return ResourceManager.GetString("SegmentSameSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectAdjustmentAirwayFirst() As String
            Get
                Return ResourceManager.GetString("SelectAdjustmentAirwayFirst", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectADynamicEventFirst() As String
            Get
                Return ResourceManager.GetString("SelectADynamicEventFirst", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectAFolder() As String
            Get
                Return ResourceManager.GetString("SelectAFolder", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectAirways() As String
            Get
                Return ResourceManager.GetString("SelectAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectAndEdit() As String
            Get
                Return ResourceManager.GetString("SelectAndEdit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectAtLeastOneAirwayFirst() As String
            Get
                Return ResourceManager.GetString("SelectAtLeastOneAirwayFirst", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectAuditsLabel() As String
            Get
                Return ResourceManager.GetString("SelectAuditsLabel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Selected() As String
            Get
                Return ResourceManager.GetString("Selected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectedAirways() As String
            Get
                Return ResourceManager.GetString("SelectedAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectedAirwaysAreNotConsistentInSizePleaseEnsureAllSelectedAirwaysAreTheSameSizeBeforeFinancialSimulation() As String
            Get
                Return ResourceManager.GetString("SelectedAirwaysAreNotConsistentInSizePleaseEnsureAllSelectedAirwaysAreTheSameS" &
                        "izeBeforeFinancialSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectionColour() As String
            Get
                Return ResourceManager.GetString("SelectionColour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectionColourDescription() As String
            Get
                Return ResourceManager.GetString("SelectionColourDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectObject() As String
            Get
                Return ResourceManager.GetString("SelectObject", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectOrCreateAVentsimVideoFolder() As String
            Get
                Return ResourceManager.GetString("SelectOrCreateAVentsimVideoFolder", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectTheManualLicenseActivationFile() As String
            Get
                Return ResourceManager.GetString("SelectTheManualLicenseActivationFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectWhichAirwayNumberToMap() As String
            Get
                Return ResourceManager.GetString("SelectWhichAirwayNumberToMap", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SelectYourTargetAndAdjustmentAirwaysFirst() As String
            Get
                Return ResourceManager.GetString("SelectYourTargetAndAdjustmentAirwaysFirst", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensibleHeat() As String
            Get
                Return ResourceManager.GetString("SensibleHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensibleHeatFromHeatSources() As String
            Get
                Return ResourceManager.GetString("SensibleHeatFromHeatSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensibleHeatFromHeatSourcesPerUnitLength() As String
            Get
                Return ResourceManager.GetString("SensibleHeatFromHeatSourcesPerUnitLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensibleHeatGoal() As String
            Get
                Return ResourceManager.GetString("SensibleHeatGoal", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensibleHeatSources() As String
            Get
                Return ResourceManager.GetString("SensibleHeatSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensibleLatentHeatFromHeatSourcesPerUnitLength() As String
            Get
                Return ResourceManager.GetString("SensibleLatentHeatFromHeatSourcesPerUnitLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensibleSources() As String
            Get
                Return ResourceManager.GetString("SensibleSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Sensitivity() As String
            Get
                Return ResourceManager.GetString("Sensitivity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Sensor_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sensor_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property SensorConnection() As String
            Get
                Return ResourceManager.GetString("SensorConnection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorConnectionSettingsReset() As String
            Get
                Return ResourceManager.GetString("SensorConnectionSettingsReset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorHigh() As String
            Get
                Return ResourceManager.GetString("SensorHigh", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorInUseOnAnotherAirway() As String
            Get
                Return ResourceManager.GetString("SensorInUseOnAnotherAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorLow() As String
            Get
                Return ResourceManager.GetString("SensorLow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorMainName() As String
            Get
                Return ResourceManager.GetString("SensorMainName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorNumber() As String
            Get
                Return ResourceManager.GetString("SensorNumber", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Sensors() As String
            Get
                Return ResourceManager.GetString("Sensors", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorsImported() As String
            Get
                Return ResourceManager.GetString("SensorsImported", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorSimulationFailed() As String
            Get
                Return ResourceManager.GetString("SensorSimulationFailed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorsName() As String
            Get
                Return ResourceManager.GetString("SensorsName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorsUpdated() As String
            Get
                Return ResourceManager.GetString("SensorsUpdated", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorsWereApplied() As String
            Get
                Return ResourceManager.GetString("SensorsWereApplied", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorType() As String
            Get
                Return ResourceManager.GetString("SensorType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SensorTypeHasNotBeenDefined() As String
            Get
                Return ResourceManager.GetString("SensorTypeHasNotBeenDefined", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property September() As String
            Get
                Return ResourceManager.GetString("September", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SequentialSolver() As String
            Get
                Return ResourceManager.GetString("SequentialSolver", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Series() As String
            Get
                Return ResourceManager.GetString("Series", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ServersFound() As String
            Get
                Return ResourceManager.GetString("ServersFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SetAdvanceRateBy() As String
            Get
                Return ResourceManager.GetString("SetAdvanceRateBy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SetAdvanceRateByTooltip() As String
            Get
                Return ResourceManager.GetString("SetAdvanceRateByTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SetEquilibriumFactor() As String
            Get
                Return ResourceManager.GetString("SetEquilibriumFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SetEquilibriumFactorDescription() As String
            Get
                Return ResourceManager.GetString("SetEquilibriumFactorDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SetMaximumResistance100ToConvert() As String
            Get
                Return ResourceManager.GetString("SetMaximumResistance100ToConvert", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SetStartActivityHelpBox() As String
            Get
                Return ResourceManager.GetString("SetStartActivityHelpBox", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SetTheFanDischargeDiameterToEnableCalculationOfInstallationResistanceFromShockFactor() As String
            Get
                Return ResourceManager.GetString("SetTheFanDischargeDiameterToEnableCalculationOfInstallationResistanceFromShockF" &
                        "actor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Settings() As String
            Get
                Return ResourceManager.GetString("Settings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SetXScale() As String
            Get
                Return ResourceManager.GetString("SetXScale", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShaftCaps() As String
            Get
                Return ResourceManager.GetString("ShaftCaps", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShaftCollarPressure() As String
            Get
                Return ResourceManager.GetString("ShaftCollarPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Shape() As String
            Get
                Return ResourceManager.GetString("Shape", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SharedAirways() As String
            Get
                Return ResourceManager.GetString("SharedAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Shock() As String
            Get
                Return ResourceManager.GetString("Shock", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockFactor() As String
            Get
                Return ResourceManager.GetString("ShockFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockFactors() As String
            Get
                Return ResourceManager.GetString("ShockFactors", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockFactorsShouldBeConsideredForAirwaysDownstreamFrom() As String
            Get
                Return ResourceManager.GetString("ShockFactorsShouldBeConsideredForAirwaysDownstreamFrom", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockFactorX() As String
            Get
                Return ResourceManager.GetString("ShockFactorX", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockLength() As String
            Get
                Return ResourceManager.GetString("ShockLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockLosses() As String
            Get
                Return ResourceManager.GetString("ShockLosses", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockLossType() As String
            Get
                Return ResourceManager.GetString("ShockLossType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockLossTypeDescription() As String
            Get
                Return ResourceManager.GetString("ShockLossTypeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockX() As String
            Get
                Return ResourceManager.GetString("ShockX", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShockXType() As String
            Get
                Return ResourceManager.GetString("ShockXType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAll() As String
            Get
                Return ResourceManager.GetString("ShowAll", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAllArrowData() As String
            Get
                Return ResourceManager.GetString("ShowAllArrowData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAllArrowDataDescription() As String
            Get
                Return ResourceManager.GetString("ShowAllArrowDataDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAllNodeData() As String
            Get
                Return ResourceManager.GetString("ShowAllNodeData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAllNodeDataDescription() As String
            Get
                Return ResourceManager.GetString("ShowAllNodeDataDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAllTextData() As String
            Get
                Return ResourceManager.GetString("ShowAllTextData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAllTextDataDescription() As String
            Get
                Return ResourceManager.GetString("ShowAllTextDataDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAsExtraGasVolumes() As String
            Get
                Return ResourceManager.GetString("ShowAsExtraGasVolumes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowAsExtraGasVolumesToolTip() As String
            Get
                Return ResourceManager.GetString("ShowAsExtraGasVolumesToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowComments() As String
            Get
                Return ResourceManager.GetString("ShowComments", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowData() As String
            Get
                Return ResourceManager.GetString("ShowData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowDataTootTip() As String
            Get
                Return ResourceManager.GetString("ShowDataTootTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowDates() As String
            Get
                Return ResourceManager.GetString("ShowDates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowDrawingAirwayAngle() As String
            Get
                Return ResourceManager.GetString("ShowDrawingAirwayAngle", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowDrawingAirwayAngleDescription() As String
            Get
                Return ResourceManager.GetString("ShowDrawingAirwayAngleDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowDrawingAirwayLength() As String
            Get
                Return ResourceManager.GetString("ShowDrawingAirwayLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowDrawingAirwayLengthDescription() As String
            Get
                Return ResourceManager.GetString("ShowDrawingAirwayLengthDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowDuplicates() As String
            Get
                Return ResourceManager.GetString("ShowDuplicates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowExampleOutput() As String
            Get
                Return ResourceManager.GetString("ShowExampleOutput", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowHeatTextWithAirwayText() As String
            Get
                Return ResourceManager.GetString("ShowHeatTextWithAirwayText", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowHeatTextWithAirwayTextDescription() As String
            Get
                Return ResourceManager.GetString("ShowHeatTextWithAirwayTextDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowMaxSize() As String
            Get
                Return ResourceManager.GetString("ShowMaxSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowMinSize() As String
            Get
                Return ResourceManager.GetString("ShowMinSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowNames() As String
            Get
                Return ResourceManager.GetString("ShowNames", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowOrientationArrows() As String
            Get
                Return ResourceManager.GetString("ShowOrientationArrows", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowOrientationArrowsDescription() As String
            Get
                Return ResourceManager.GetString("ShowOrientationArrowsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowResistanceTextWithAirwayTextDescription() As String
            Get
                Return ResourceManager.GetString("ShowResistanceTextWithAirwayTextDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowThickLines() As String
            Get
                Return ResourceManager.GetString("ShowThickLines", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowThickLinesDescription() As String
            Get
                Return ResourceManager.GetString("ShowThickLinesDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowUnits() As String
            Get
                Return ResourceManager.GetString("ShowUnits", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ShowZeroFlows() As String
            Get
                Return ResourceManager.GetString("ShowZeroFlows", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Shrink() As String
            Get
                Return ResourceManager.GetString("Shrink", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SigmaDryAirHeatContent() As String
            Get
                Return ResourceManager.GetString("SigmaDryAirHeatContent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Silica() As String
            Get
                Return ResourceManager.GetString("Silica", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Simplify() As String
            Get
                Return ResourceManager.GetString("Simplify", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Simulate() As String
            Get
                Return ResourceManager.GetString("Simulate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulateAirflowOnLoad() As String
            Get
                Return ResourceManager.GetString("SimulateAirflowOnLoad", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulateAirflowOnLoadDescription() As String
            Get
                Return ResourceManager.GetString("SimulateAirflowOnLoadDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Simulated() As String
            Get
                Return ResourceManager.GetString("Simulated", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulatedData() As String
            Get
                Return ResourceManager.GetString("SimulatedData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulateTheRequiredAirflowFirstOrSetAndApplyAFixedFlowToTheAirway() As String
            Get
                Return ResourceManager.GetString("SimulateTheRequiredAirflowFirstOrSetAndApplyAFixedFlowToTheAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Simulation() As String
            Get
                Return ResourceManager.GetString("Simulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationAirflow() As String
            Get
                Return ResourceManager.GetString("SimulationAirflow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationCancelled() As String
            Get
                Return ResourceManager.GetString("SimulationCancelled", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationContaminants() As String
            Get
                Return ResourceManager.GetString("SimulationContaminants", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationEndedBeforeCompletion() As String
            Get
                Return ResourceManager.GetString("SimulationEndedBeforeCompletion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationEnvironment() As String
            Get
                Return ResourceManager.GetString("SimulationEnvironment", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationError() As String
            Get
                Return ResourceManager.GetString("SimulationError", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationErrorPleaseFixThisIssueFirst() As String
            Get
                Return ResourceManager.GetString("SimulationErrorPleaseFixThisIssueFirst", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationFailedPleaseCheckTheSettings() As String
            Get
                Return ResourceManager.GetString("SimulationFailedPleaseCheckTheSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationFailedTheOverpressureMayBeTooHigh() As String
            Get
                Return ResourceManager.GetString("SimulationFailedTheOverpressureMayBeTooHigh", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationHeat() As String
            Get
                Return ResourceManager.GetString("SimulationHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationHeatOnLoad() As String
            Get
                Return ResourceManager.GetString("SimulationHeatOnLoad", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationHeatOnLoadDescription() As String
            Get
                Return ResourceManager.GetString("SimulationHeatOnLoadDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationInitialising() As String
            Get
                Return ResourceManager.GetString("SimulationInitialising", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationInProgress() As String
            Get
                Return ResourceManager.GetString("SimulationInProgress", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationMoisture() As String
            Get
                Return ResourceManager.GetString("SimulationMoisture", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationOnStageChangeCancelled() As String
            Get
                Return ResourceManager.GetString("SimulationOnStageChangeCancelled", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationOptions() As String
            Get
                Return ResourceManager.GetString("SimulationOptions", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationParameter() As String
            Get
                Return ResourceManager.GetString("SimulationParameter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationRanWithStageChange() As String
            Get
                Return ResourceManager.GetString("SimulationRanWithStageChange", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SimulationSettingsSuchAsCompressibilityNaturalVentilation() As String
            Get
                Return ResourceManager.GetString("SimulationSettingsSuchAsCompressibilityNaturalVentilation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SingleWord() As String
            Get
                Return ResourceManager.GetString("SingleWord", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Site() As String
            Get
                Return ResourceManager.GetString("Site", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SiteStatus() As String
            Get
                Return ResourceManager.GetString("SiteStatus", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Size() As String
            Get
                Return ResourceManager.GetString("Size", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SizeAirwayArea() As String
            Get
                Return ResourceManager.GetString("SizeAirwayArea", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SizeAirwayAreaDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayAreaDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SizeAirwayAreaDifference() As String
            Get
                Return ResourceManager.GetString("SizeAirwayAreaDifference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SizeAirwayHeight() As String
            Get
                Return ResourceManager.GetString("SizeAirwayHeight", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SizeAirwayHeightDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayHeightDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SizeAirwayPerimeter() As String
            Get
                Return ResourceManager.GetString("SizeAirwayPerimeter", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
