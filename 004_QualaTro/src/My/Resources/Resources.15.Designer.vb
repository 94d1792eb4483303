Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property Minimum() As String
            Get
                Return ResourceManager.GetString("Minimum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MinimumMaintenanceDate() As String
            Get
                Return ResourceManager.GetString("MinimumMaintenanceDate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MinimumRecommendedAirwaysIs1000() As String
            Get
                Return ResourceManager.GetString("MinimumRecommendedAirwaysIs1000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MinimumRecommendedElementsIs10000() As String
            Get
                Return ResourceManager.GetString("MinimumRecommendedElementsIs10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MinimumTemperature() As String
            Get
                Return ResourceManager.GetString("MinimumTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Mining() As String
            Get
                Return ResourceManager.GetString("Mining", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MiningCapitalCost() As String
            Get
                Return ResourceManager.GetString("MiningCapitalCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MiningCost() As String
            Get
                Return ResourceManager.GetString("MiningCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Minutes() As String
            Get
                Return ResourceManager.GetString("Minutes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MinVelocity() As String
            Get
                Return ResourceManager.GetString("MinVelocity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MinZoomDistance() As String
            Get
                Return ResourceManager.GetString("MinZoomDistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MismatchedFileStructureFor() As String
            Get
                Return ResourceManager.GetString("MismatchedFileStructureFor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property mismatchedHeatEffectiveness() As String
            Get
                Return ResourceManager.GetString("mismatchedHeatEffectiveness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MissingAirways() As String
            Get
                Return ResourceManager.GetString("MissingAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MissingData() As String
            Get
                Return ResourceManager.GetString("MissingData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MissingFrictionFactor() As String
            Get
                Return ResourceManager.GetString("MissingFrictionFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MissingRoughness() As String
            Get
                Return ResourceManager.GetString("MissingRoughness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MissingVehiclePreset() As String
            Get
                Return ResourceManager.GetString("MissingVehiclePreset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Mobile() As String
            Get
                Return ResourceManager.GetString("Mobile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MobileDiesel() As String
            Get
                Return ResourceManager.GetString("MobileDiesel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MobileElectric() As String
            Get
                Return ResourceManager.GetString("MobileElectric", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModbusTcpIp() As String
            Get
                Return ResourceManager.GetString("ModbusTcpIp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModelCoordinates() As String
            Get
                Return ResourceManager.GetString("ModelCoordinates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModelEnvironmentSettingsSuchAsSurfaceTemperaturesAir() As String
            Get
                Return ResourceManager.GetString("ModelEnvironmentSettingsSuchAsSurfaceTemperaturesAir", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModelInformation() As String
            Get
                Return ResourceManager.GetString("ModelInformation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModelIsTooLargeForCurrentMemoryAllocationPleaseClose() As String
            Get
                Return ResourceManager.GetString("ModelIsTooLargeForCurrentMemoryAllocationPleaseClose", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModelMayBeTooBigToFitAllOnScreenEnsureCoordinateSystemIsInTheSameRegionVentsimVisualWillDisplayOnlyPartOfTheNetwork() As String
            Get
                Return ResourceManager.GetString("ModelMayBeTooBigToFitAllOnScreenEnsureCoordinateSystemIsInTheSameRegionVentsimVis" & _
                        "ualWillDisplayOnlyPartOfTheNetwork", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModelSizeExceedsLicenseLimitations() As String
            Get
                Return ResourceManager.GetString("ModelSizeExceedsLicenseLimitations", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Moderate() As String
            Get
                Return ResourceManager.GetString("Moderate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModerateHigh() As String
            Get
                Return ResourceManager.GetString("ModerateHigh", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModFast() As String
            Get
                Return ResourceManager.GetString("ModFast", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Modify() As String
            Get
                Return ResourceManager.GetString("Modify", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModifyConveyor() As String
            Get
                Return ResourceManager.GetString("ModifyConveyor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModifyDuct() As String
            Get
                Return ResourceManager.GetString("ModifyDuct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModifyWaterway() As String
            Get
                Return ResourceManager.GetString("ModifyWaterway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ModSlow() As String
            Get
                Return ResourceManager.GetString("ModSlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistAirTotalHeatContent() As String
            Get
                Return ResourceManager.GetString("MoistAirTotalHeatContent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Moisture() As String
            Get
                Return ResourceManager.GetString("Moisture", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureAdded() As String
            Get
                Return ResourceManager.GetString("MoistureAdded", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureAirwaySurfaces() As String
            Get
                Return ResourceManager.GetString("MoistureAirwaySurfaces", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureCondensate() As String
            Get
                Return ResourceManager.GetString("MoistureCondensate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureContent() As String
            Get
                Return ResourceManager.GetString("MoistureContent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureContentInlet() As String
            Get
                Return ResourceManager.GetString("MoistureContentInlet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureConveyors() As String
            Get
                Return ResourceManager.GetString("MoistureConveyors", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MOISTUREEXHAUSTED() As String
            Get
                Return ResourceManager.GetString("MOISTUREEXHAUSTED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureFlow() As String
            Get
                Return ResourceManager.GetString("MoistureFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureHumidity() As String
            Get
                Return ResourceManager.GetString("MoistureHumidity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureIn() As String
            Get
                Return ResourceManager.GetString("MoistureIn", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureInputAsLatent() As String
            Get
                Return ResourceManager.GetString("MoistureInputAsLatent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureLinearSources() As String
            Get
                Return ResourceManager.GetString("MoistureLinearSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureNewAddition() As String
            Get
                Return ResourceManager.GetString("MoistureNewAddition", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureOut() As String
            Get
                Return ResourceManager.GetString("MoistureOut", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoisturePointSources() As String
            Get
                Return ResourceManager.GetString("MoisturePointSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureUnitLength() As String
            Get
                Return ResourceManager.GetString("MoistureUnitLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoistureWaterways() As String
            Get
                Return ResourceManager.GetString("MoistureWaterways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Monitor() As String
            Get
                Return ResourceManager.GetString("Monitor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonitorEvents() As String
            Get
                Return ResourceManager.GetString("MonitorEvents", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonitorEventsTooltip() As String
            Get
                Return ResourceManager.GetString("MonitorEventsTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Month() As String
            Get
                Return ResourceManager.GetString("Month", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonthlyCost() As String
            Get
                Return ResourceManager.GetString("MonthlyCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Months() As String
            Get
                Return ResourceManager.GetString("Months", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoreThan24StagesIsNotCompatibleWithEarlyVersions() As String
            Get
                Return ResourceManager.GetString("MoreThan24StagesIsNotCompatibleWithEarlyVersions", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoreThanOneAirwayMustBeSelected() As String
            Get
                Return ResourceManager.GetString("MoreThanOneAirwayMustBeSelected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MostlyDry() As String
            Get
                Return ResourceManager.GetString("MostlyDry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Motorbikes() As String
            Get
                Return ResourceManager.GetString("Motorbikes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MotorPower() As String
            Get
                Return ResourceManager.GetString("MotorPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MouseHotSpot() As String
            Get
                Return ResourceManager.GetString("MouseHotSpot", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MouseHotSpotDescription() As String
            Get
                Return ResourceManager.GetString("MouseHotSpotDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Move() As String
            Get
                Return ResourceManager.GetString("Move", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoveReference() As String
            Get
                Return ResourceManager.GetString("MoveReference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MoveTexturePosition() As String
            Get
                Return ResourceManager.GetString("MoveTexturePosition", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgConnect() As String
            Get
                Return ResourceManager.GetString("msgConnect", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAIRBEINGFORCEDBACK() As String
            Get
                Return ResourceManager.GetString("msgEditAIRBEINGFORCEDBACK", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAirDensity() As String
            Get
                Return ResourceManager.GetString("msgEditAirDensity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAirDensity1() As String
            Get
                Return ResourceManager.GetString("msgEditAirDensity1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAirSimulation() As String
            Get
                Return ResourceManager.GetString("msgEditAirSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAirway() As String
            Get
                Return ResourceManager.GetString("msgEditAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAirwayResistance() As String
            Get
                Return ResourceManager.GetString("msgEditAirwayResistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAnnualCost() As String
            Get
                Return ResourceManager.GetString("msgEditAnnualCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAuto() As String
            Get
                Return ResourceManager.GetString("msgEditAuto", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditAverageAirflow() As String
            Get
                Return ResourceManager.GetString("msgEditAverageAirflow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditBaroPressures() As String
            Get
                Return ResourceManager.GetString("msgEditBaroPressures", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditCondense() As String
            Get
                Return ResourceManager.GetString("msgEditCondense", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditContainedEnergy() As String
            Get
                Return ResourceManager.GetString("msgEditContainedEnergy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditContamSimulation() As String
            Get
                Return ResourceManager.GetString("msgEditContamSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditCoord() As String
            Get
                Return ResourceManager.GetString("msgEditCoord", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditCoordEntry() As String
            Get
                Return ResourceManager.GetString("msgEditCoordEntry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditCoordExit() As String
            Get
                Return ResourceManager.GetString("msgEditCoordExit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditCost() As String
            Get
                Return ResourceManager.GetString("msgEditCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditCustom() As String
            Get
                Return ResourceManager.GetString("msgEditCustom", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditDiameter() As String
            Get
                Return ResourceManager.GetString("msgEditDiameter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditDimensions() As String
            Get
                Return ResourceManager.GetString("msgEditDimensions", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditDutyFSP() As String
            Get
                Return ResourceManager.GetString("msgEditDutyFSP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditDutyFTP() As String
            Get
                Return ResourceManager.GetString("msgEditDutyFTP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditEDIT() As String
            Get
                Return ResourceManager.GetString("msgEditEDIT", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditEditChanges() As String
            Get
                Return ResourceManager.GetString("msgEditEditChanges", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditEditError() As String
            Get
                Return ResourceManager.GetString("msgEditEditError", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditEfficiency() As String
            Get
                Return ResourceManager.GetString("msgEditEfficiency", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditEfficiencyCurve() As String
            Get
                Return ResourceManager.GetString("msgEditEfficiencyCurve", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MsgEditEfficiencyREV() As String
            Get
                Return ResourceManager.GetString("MsgEditEfficiencyREV", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditelectrical() As String
            Get
                Return ResourceManager.GetString("msgEditelectrical", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditEntry() As String
            Get
                Return ResourceManager.GetString("msgEditEntry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditEquivalentresistance() As String
            Get
                Return ResourceManager.GetString("msgEditEquivalentresistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditExit() As String
            Get
                Return ResourceManager.GetString("msgEditExit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFanPressure() As String
            Get
                Return ResourceManager.GetString("msgEditFanPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditfans() As String
            Get
                Return ResourceManager.GetString("msgEditfans", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFANSWITCHEDOFF() As String
            Get
                Return ResourceManager.GetString("msgEditFANSWITCHEDOFF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFixFlow() As String
            Get
                Return ResourceManager.GetString("msgEditFixFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFixFlowCost() As String
            Get
                Return ResourceManager.GetString("msgEditFixFlowCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFixFlowPower() As String
            Get
                Return ResourceManager.GetString("msgEditFixFlowPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFixFlowPressure() As String
            Get
                Return ResourceManager.GetString("msgEditFixFlowPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFixPressure() As String
            Get
                Return ResourceManager.GetString("msgEditFixPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFixresistance() As String
            Get
                Return ResourceManager.GetString("msgEditFixresistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFlow() As String
            Get
                Return ResourceManager.GetString("msgEditFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFrictionFactor() As String
            Get
                Return ResourceManager.GetString("msgEditFrictionFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFrictionFactor1() As String
            Get
                Return ResourceManager.GetString("msgEditFrictionFactor1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFSP() As String
            Get
                Return ResourceManager.GetString("msgEditFSP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditFTP() As String
            Get
                Return ResourceManager.GetString("msgEditFTP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditGroupeditisabouttomodify() As String
            Get
                Return ResourceManager.GetString("msgEditGroupeditisabouttomodify", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditHeataddition() As String
            Get
                Return ResourceManager.GetString("msgEditHeataddition", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditHeatadditiontotal() As String
            Get
                Return ResourceManager.GetString("msgEditHeatadditiontotal", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditHeatSimulation() As String
            Get
                Return ResourceManager.GetString("msgEditHeatSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditIndex() As String
            Get
                Return ResourceManager.GetString("msgEditIndex", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditInducedPressure() As String
            Get
                Return ResourceManager.GetString("msgEditInducedPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditinparallel() As String
            Get
                Return ResourceManager.GetString("msgEditinparallel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditinseries() As String
            Get
                Return ResourceManager.GetString("msgEditinseries", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditInstallationFactor() As String
            Get
                Return ResourceManager.GetString("msgEditInstallationFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditJetFan() As String
            Get
                Return ResourceManager.GetString("msgEditJetFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditJetFanTurnedOff() As String
            Get
                Return ResourceManager.GetString("msgEditJetFanTurnedOff", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditlatent() As String
            Get
                Return ResourceManager.GetString("msgEditlatent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditLayers() As String
            Get
                Return ResourceManager.GetString("msgEditLayers", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditLength() As String
            Get
                Return ResourceManager.GetString("msgEditLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditLength1() As String
            Get
                Return ResourceManager.GetString("msgEditLength1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditLoad() As String
            Get
                Return ResourceManager.GetString("msgEditLoad", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditLossFactor() As String
            Get
                Return ResourceManager.GetString("msgEditLossFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditManualaddition() As String
            Get
                Return ResourceManager.GetString("msgEditManualaddition", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditMassFlow() As String
            Get
                Return ResourceManager.GetString("msgEditMassFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditMilliLength() As String
            Get
                Return ResourceManager.GetString("msgEditMilliLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditMOTORREVERSED() As String
            Get
                Return ResourceManager.GetString("msgEditMOTORREVERSED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditMultipleairwaysedit() As String
            Get
                Return ResourceManager.GetString("msgEditMultipleairwaysedit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditNames() As String
            Get
                Return ResourceManager.GetString("msgEditNames", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditNEGATED() As String
            Get
                Return ResourceManager.GetString("msgEditNEGATED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditNil() As String
            Get
                Return ResourceManager.GetString("msgEditNil", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditNoFanorFixPresent() As String
            Get
                Return ResourceManager.GetString("msgEditNoFanorFixPresent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditNone() As String
            Get
                Return ResourceManager.GetString("msgEditNone", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditNone1() As String
            Get
                Return ResourceManager.GetString("msgEditNone1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditOpening() As String
            Get
                Return ResourceManager.GetString("msgEditOpening", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditPerimeter() As String
            Get
                Return ResourceManager.GetString("msgEditPerimeter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditPower() As String
            Get
                Return ResourceManager.GetString("msgEditPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditPowerCurve() As String
            Get
                Return ResourceManager.GetString("msgEditPowerCurve", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditPowerEstimate() As String
            Get
                Return ResourceManager.GetString("msgEditPowerEstimate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MsgEditPowerREV() As String
            Get
                Return ResourceManager.GetString("MsgEditPowerREV", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditPressure() As String
            Get
                Return ResourceManager.GetString("msgEditPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property msgEditPressureChange() As String
            Get
                Return ResourceManager.GetString("msgEditPressureChange", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MsgEditPressureREV() As String
            Get
                Return ResourceManager.GetString("MsgEditPressureREV", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
