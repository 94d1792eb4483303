Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property WarmestMonthDescription() As String
            Get
                Return ResourceManager.GetString("WarmestMonthDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property warn() As String
            Get
                Return ResourceManager.GetString("warn", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarnAboutTunnelTypeOnTargetAirwayOverwritingFrictionFactor() As String
            Get
                Return ResourceManager.GetString("WarnAboutTunnelTypeOnTargetAirwayOverwritingFrictionFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WARNING() As String
            Get
                Return ResourceManager.GetString("WARNING", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningAirflowReversedThroughFan() As String
            Get
                Return ResourceManager.GetString("WarningAirflowReversedThroughFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningAirwayStoppingRedundant() As String
            Get
                Return ResourceManager.GetString("WarningAirwayStoppingRedundant", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningDefaultPresetProfilesCannotBeChanged() As String
            Get
                Return ResourceManager.GetString("WarningDefaultPresetProfilesCannotBeChanged", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningErrorsWereFoundInTheDataEntry() As String
            Get
                Return ResourceManager.GetString("WarningErrorsWereFoundInTheDataEntry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningFanInterferingWithAnotherFan() As String
            Get
                Return ResourceManager.GetString("WarningFanInterferingWithAnotherFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property warningL() As String
            Get
                Return ResourceManager.GetString("warningL", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningLoopedDuplicate() As String
            Get
                Return ResourceManager.GetString("WarningLoopedDuplicate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningLowPressureFan() As String
            Get
                Return ResourceManager.GetString("WarningLowPressureFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningNegatedFan() As String
            Get
                Return ResourceManager.GetString("WarningNegatedFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningNoEntryConnection() As String
            Get
                Return ResourceManager.GetString("WarningNoEntryConnection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningNoEntryOrExit() As String
            Get
                Return ResourceManager.GetString("WarningNoEntryOrExit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningNoExitConnection() As String
            Get
                Return ResourceManager.GetString("WarningNoExitConnection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningOnlyPartialHeatAddedTrySimAgain() As String
            Get
                Return ResourceManager.GetString("WarningOnlyPartialHeatAddedTrySimAgain", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningPirateFile() As String
            Get
                Return ResourceManager.GetString("WarningPirateFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningRecirculation() As String
            Get
                Return ResourceManager.GetString("WarningRecirculation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningResequencingIndexNumbersCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("WarningResequencingIndexNumbersCannotBeUndone", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property warningsL() As String
            Get
                Return ResourceManager.GetString("warningsL", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningSomeAirwaysMayBeUsingSetResistancePerLengthValuesAndMayNotHaveTheCorrectAirwaySize() As String
            Get
                Return ResourceManager.GetString("WarningSomeAirwaysMayBeUsingSetResistancePerLengthValuesAndMayNotHaveTheCorrectAirway" & _
                        "Size", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningSomePartsOfTheFileMayNotHaveSavedCorrectly() As String
            Get
                Return ResourceManager.GetString("WarningSomePartsOfTheFileMayNotHaveSavedCorrectly", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningStalledFan() As String
            Get
                Return ResourceManager.GetString("WarningStalledFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningTemperatureBalancingIssue() As String
            Get
                Return ResourceManager.GetString("WarningTemperatureBalancingIssue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningThisWillClearAllSensorsAndIndividualSensorSettings() As String
            Get
                Return ResourceManager.GetString("WarningThisWillClearAllSensorsAndIndividualSensorSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningThisWillNOTOverwriteExistingValuesInTheFanDatabaseAreYouSureYouWantToProceed() As String
            Get
                Return ResourceManager.GetString("WarningThisWillNOTOverwriteExistingValuesInTheFanDatabaseAreYouSureYouWantToProceed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningThisWillRemoveAllSensorsFromTheCurrentNetwork() As String
            Get
                Return ResourceManager.GetString("WarningThisWillRemoveAllSensorsFromTheCurrentNetwork", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningThisWillSimplifyAnyReferenceLinesThisCannotBe() As String
            Get
                Return ResourceManager.GetString("WarningThisWillSimplifyAnyReferenceLinesThisCannotBe", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningThisWillUnmapAllSensorsFromTheCurrentNetwork() As String
            Get
                Return ResourceManager.GetString("WarningThisWillUnmapAllSensorsFromTheCurrentNetwork", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningTotalHeatBalanceWasNotAchievedMaximumErrorIsStill() As String
            Get
                Return ResourceManager.GetString("WarningTotalHeatBalanceWasNotAchievedMaximumErrorIsStill", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningVentsimHasOnlyReachedAnAirflowSimulationConvergenceLevelOf() As String
            Get
                Return ResourceManager.GetString("WarningVentsimHasOnlyReachedAnAirflowSimulationConvergenceLevelOf", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningWaterSuspensionVelocity() As String
            Get
                Return ResourceManager.GetString("WarningWaterSuspensionVelocity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarningYouHaveManuallyMovedSomeOfThePeopleInTheRATentDoingThisWillResetTheirPositionsAndLoseThePositionsYouHavePlacedManuallyDoYouWishToContinue() As String
            Get
                Return ResourceManager.GetString("WarningYouHaveManuallyMovedSomeOfThePeopleInTheRATentDoingThisWillResetTheirPosition" & _
                        "sAndLoseThePositionsYouHavePlacedManuallyDoYouWishToContinue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarnOnDirectionChange() As String
            Get
                Return ResourceManager.GetString("WarnOnDirectionChange", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarnOnDirectionChangeDescription() As String
            Get
                Return ResourceManager.GetString("WarnOnDirectionChangeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WatchWebinar() As String
            Get
                Return ResourceManager.GetString("WatchWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterCondensationFronAir() As String
            Get
                Return ResourceManager.GetString("WaterCondensationFronAir", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterCoolantInformation() As String
            Get
                Return ResourceManager.GetString("WaterCoolantInformation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterFlow() As String
            Get
                Return ResourceManager.GetString("WaterFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterFlowRate() As String
            Get
                Return ResourceManager.GetString("WaterFlowRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterFOM() As String
            Get
                Return ResourceManager.GetString("WaterFOM", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterInletT() As String
            Get
                Return ResourceManager.GetString("WaterInletT", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterOutletT() As String
            Get
                Return ResourceManager.GetString("WaterOutletT", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionAdjustDensityForCarriedCondensate() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionAdjustDensityForCarriedCondensate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionAdjustDensityForCarriedCondensateDescription() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionAdjustDensityForCarriedCondensateDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionCarryCondensate() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionCarryCondensate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionCarryCondensateDescription() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionCarryCondensateDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionChecking() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionChecking", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionCheckingDescription() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionCheckingDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionLength() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionLowerLimit() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionLowerLimit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionLowerLimitDescription() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionLowerLimitDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionUpperLimit() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionUpperLimit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterSuspensionUpperLimitDescription() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionUpperLimitDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterToDieselRatio() As String
            Get
                Return ResourceManager.GetString("WaterToDieselRatio", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterToDieselRatioDescription() As String
            Get
                Return ResourceManager.GetString("WaterToDieselRatioDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterVapour() As String
            Get
                Return ResourceManager.GetString("WaterVapour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Waterway() As String
            Get
                Return ResourceManager.GetString("Waterway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayFlowRate() As String
            Get
                Return ResourceManager.GetString("WaterwayFlowRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayFlowsUnbalanced() As String
            Get
                Return ResourceManager.GetString("WaterwayFlowsUnbalanced", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayHeatTransfer() As String
            Get
                Return ResourceManager.GetString("WaterwayHeatTransfer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayLatentHeatSources() As String
            Get
                Return ResourceManager.GetString("WaterwayLatentHeatSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayLatentHeatTransfer() As String
            Get
                Return ResourceManager.GetString("WaterwayLatentHeatTransfer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayMoistureTransfer() As String
            Get
                Return ResourceManager.GetString("WaterwayMoistureTransfer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Waterways() As String
            Get
                Return ResourceManager.GetString("Waterways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwaysAndConveyorsCannotBeCopied() As String
            Get
                Return ResourceManager.GetString("WaterwaysAndConveyorsCannotBeCopied", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwaySensibleHeatSources() As String
            Get
                Return ResourceManager.GetString("WaterwaySensibleHeatSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwaySensibleHeatTransfer() As String
            Get
                Return ResourceManager.GetString("WaterwaySensibleHeatTransfer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayTemperature() As String
            Get
                Return ResourceManager.GetString("WaterwayTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayTemperaturesAreBelowAirwayTemperaturesTheyHaveBeenAdjusted() As String
            Get
                Return ResourceManager.GetString("WaterwayTemperaturesAreBelowAirwayTemperaturesTheyHaveBeenAdjusted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WaterwayWillBeHiddenInsideTheAirwayIncreaseTheOffsets() As String
            Get
                Return ResourceManager.GetString("WaterwayWillBeHiddenInsideTheAirwayIncreaseTheOffsets", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WBGT() As String
            Get
                Return ResourceManager.GetString("WBGT", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WeightFactorForPreferredEscapeRoutes() As String
            Get
                Return ResourceManager.GetString("WeightFactorForPreferredEscapeRoutes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WeightFactorForPreferredEscapeRoutesDescription() As String
            Get
                Return ResourceManager.GetString("WeightFactorForPreferredEscapeRoutesDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Wet() As String
            Get
                Return ResourceManager.GetString("Wet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetBulbDifference() As String
            Get
                Return ResourceManager.GetString("WetBulbDifference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetBulbGlobeTemperature() As String
            Get
                Return ResourceManager.GetString("WetBulbGlobeTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetBulbMaximum() As String
            Get
                Return ResourceManager.GetString("WetBulbMaximum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetBulbMaximumDescription() As String
            Get
                Return ResourceManager.GetString("WetBulbMaximumDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetBulbMinimum() As String
            Get
                Return ResourceManager.GetString("WetBulbMinimum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetBulbMinimumDescription() As String
            Get
                Return ResourceManager.GetString("WetBulbMinimumDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Wetbulborrelativehumidity() As String
            Get
                Return ResourceManager.GetString("Wetbulborrelativehumidity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Wetbulborrelativehumidity1() As String
            Get
                Return ResourceManager.GetString("Wetbulborrelativehumidity1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetBulbTemperature() As String
            Get
                Return ResourceManager.GetString("WetBulbTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetDryBulbTemperatureInlet() As String
            Get
                Return ResourceManager.GetString("WetDryBulbTemperatureInlet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetnessFraction() As String
            Get
                Return ResourceManager.GetString("WetnessFraction", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetnessFractionDefault() As String
            Get
                Return ResourceManager.GetString("WetnessFractionDefault", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetnessFractionDefaultDescription() As String
            Get
                Return ResourceManager.GetString("WetnessFractionDefaultDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WetnessFractionInfluencesEvaporationAndHumidification() As String
            Get
                Return ResourceManager.GetString("WetnessFractionInfluencesEvaporationAndHumidification", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WhenUndoIsDisabledYouMustSaveTheFileBeforeRunningTheFilter() As String
            Get
                Return ResourceManager.GetString("WhenUndoIsDisabledYouMustSaveTheFileBeforeRunningTheFilter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WhichConsistsOf() As String
            Get
                Return ResourceManager.GetString("WhichConsistsOf", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property whichCouldBeAffectingTheSimulation() As String
            Get
                Return ResourceManager.GetString("whichCouldBeAffectingTheSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Whole() As String
            Get
                Return ResourceManager.GetString("Whole", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Width() As String
            Get
                Return ResourceManager.GetString("Width", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WidthImperial() As String
            Get
                Return ResourceManager.GetString("WidthImperial", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WidthMetric() As String
            Get
                Return ResourceManager.GetString("WidthMetric", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WillBeDeleted() As String
            Get
                Return ResourceManager.GetString("WillBeDeleted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WillBeFiltered() As String
            Get
                Return ResourceManager.GetString("WillBeFiltered", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WindowsLimitReached() As String
            Get
                Return ResourceManager.GetString("WindowsLimitReached", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Winter() As String
            Get
                Return ResourceManager.GetString("Winter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WinterDryBulb() As String
            Get
                Return ResourceManager.GetString("WinterDryBulb", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WinterDryBulbDescription() As String
            Get
                Return ResourceManager.GetString("WinterDryBulbDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WinterWetBulb() As String
            Get
                Return ResourceManager.GetString("WinterWetBulb", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WinterWetBulbDescription() As String
            Get
                Return ResourceManager.GetString("WinterWetBulbDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Wireframe() As String
            Get
                Return ResourceManager.GetString("Wireframe", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WithBias() As String
            Get
                Return ResourceManager.GetString("WithBias", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WithoutReferences() As String
            Get
                Return ResourceManager.GetString("WithoutReferences", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WL1InitialRadon() As String
            Get
                Return ResourceManager.GetString("WL1InitialRadon", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WL2EmissionRadon() As String
            Get
                Return ResourceManager.GetString("WL2EmissionRadon", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WL3DecayedProgeny() As String
            Get
                Return ResourceManager.GetString("WL3DecayedProgeny", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WLTotal() As String
            Get
                Return ResourceManager.GetString("WLTotal", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WoodDry() As String
            Get
                Return ResourceManager.GetString("WoodDry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WorkerMaximumCapacity() As String
            Get
                Return ResourceManager.GetString("WorkerMaximumCapacity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WorkHoursinYear() As String
            Get
                Return ResourceManager.GetString("WorkHoursinYear", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WorkHoursinYearDescription() As String
            Get
                Return ResourceManager.GetString("WorkHoursinYearDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WorkingLevel() As String
            Get
                Return ResourceManager.GetString("WorkingLevel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WorkingLevels() As String
            Get
                Return ResourceManager.GetString("WorkingLevels", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WouldYouLikeToDefineTheSensorNow() As String
            Get
                Return ResourceManager.GetString("WouldYouLikeToDefineTheSensorNow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WouldYouLikeToDeleteThisAutoSaveAfterLoading() As String
            Get
                Return ResourceManager.GetString("WouldYouLikeToDeleteThisAutoSaveAfterLoading", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WouldYouLikeToDeleteThisBackupAfterLoading() As String
            Get
                Return ResourceManager.GetString("WouldYouLikeToDeleteThisBackupAfterLoading", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WouldYouLikeToLinkToAMasterFile() As String
            Get
                Return ResourceManager.GetString("WouldYouLikeToLinkToAMasterFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property X() As String
            Get
                Return ResourceManager.GetString("X", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property X1() As String
            Get
                Return ResourceManager.GetString("X1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property X2() As String
            Get
                Return ResourceManager.GetString("X2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Y() As String
            Get
                Return ResourceManager.GetString("Y", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Y1() As String
            Get
                Return ResourceManager.GetString("Y1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Y2() As String
            Get
                Return ResourceManager.GetString("Y2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YCH4() As String
            Get
                Return ResourceManager.GetString("YCH4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YCO() As String
            Get
                Return ResourceManager.GetString("YCO", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YCO2() As String
            Get
                Return ResourceManager.GetString("YCO2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YCOMax() As String
            Get
                Return ResourceManager.GetString("YCOMax", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YCOMin() As String
            Get
                Return ResourceManager.GetString("YCOMin", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Year() As String
            Get
                Return ResourceManager.GetString("Year", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Year1() As String
            Get
                Return ResourceManager.GetString("Year1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Years() As String
            Get
                Return ResourceManager.GetString("Years", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YellowResistance_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("YellowResistance_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YH2O() As String
            Get
                Return ResourceManager.GetString("YH2O", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YHCL() As String
            Get
                Return ResourceManager.GetString("YHCL", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YHF() As String
            Get
                Return ResourceManager.GetString("YHF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Yield() As String
            Get
                Return ResourceManager.GetString("Yield", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YieldGeneric() As String
            Get
                Return ResourceManager.GetString("YieldGeneric", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YNH3() As String
            Get
                Return ResourceManager.GetString("YNH3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YNO() As String
            Get
                Return ResourceManager.GetString("YNO", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YNOx() As String
            Get
                Return ResourceManager.GetString("YNOx", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YouCanMakeThePromptOnCloseReappearInSettingsDynamic() As String
            Get
                Return ResourceManager.GetString("YouCanMakeThePromptOnCloseReappearInSettingsDynamic", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property YouHaveOpenedAAutoSaveFileWeHIGHLYRecommendThatYouSaveThisFile() As String
            Get
                Return ResourceManager.GetString("YouHaveOpenedAAutoSaveFileWeHIGHLYRecommendThatYouSaveThisFile", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
