Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property ThereIsAlreadyAStationOnThisAirwayThatHasNotBeenLoadedToVentSimDoYouWantToLoadThatStation() As String
            Get
                Return ResourceManager.GetString("ThereIsAlreadyAStationOnThisAirwayThatHasNotBeenLoadedToVentSimDoYouWantToL" &
                        "oadThatStation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThereisanOrificeorRegulatorsetuponthisairwaydoyouwanttoupdateit() As String
            Get
                Return ResourceManager.GetString("ThereisanOrificeorRegulatorsetuponthisairwaydoyouwanttoupdateit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThereWasAProblemRuningTheAutomaticUpdate() As String
            Get
                Return ResourceManager.GetString("ThereWasAProblemRuningTheAutomaticUpdate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThereWere() As String
            Get
                Return ResourceManager.GetString("ThereWere", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalConductivity() As String
            Get
                Return ResourceManager.GetString("ThermalConductivity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalDiffusivity() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalDiffusivity1() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivity1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalDiffusivityAlpha() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivityAlpha", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalDiffusivityDefault() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivityDefault", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalDiffusivityDefaultDescription() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivityDefaultDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalDiffusivityDescription() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivityDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalFlywheel() As String
            Get
                Return ResourceManager.GetString("ThermalFlywheel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalFlywheelEnvironmentTemperaturesHaveNotBeenSet() As String
            Get
                Return ResourceManager.GetString("ThermalFlywheelEnvironmentTemperaturesHaveNotBeenSet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalWorkLimit() As String
            Get
                Return ResourceManager.GetString("ThermalWorkLimit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThermalWorkLimitOnlyValidUpto32DegreesWetBulbTemperature() As String
            Get
                Return ResourceManager.GetString("ThermalWorkLimitOnlyValidUpto32DegreesWetBulbTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Thermodynamics() As String
            Get
                Return ResourceManager.GetString("Thermodynamics", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheRockParametersAffectingHeatConductivityAndDiffusion() As String
            Get
                Return ResourceManager.GetString("TheRockParametersAffectingHeatConductivityAndDiffusion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheSensorsCanBeReloadedFromTheSensorDatabaseIfRequired() As String
            Get
                Return ResourceManager.GetString("TheSensorsCanBeReloadedFromTheSensorDatabaseIfRequired", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheSensorsMayNeedToBeRemappedManuallyToTheAirwaysIf() As String
            Get
                Return ResourceManager.GetString("TheSensorsMayNeedToBeRemappedManuallyToTheAirwaysIf", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheSettingsWillBeRevertedToTheirPreviousValues() As String
            Get
                Return ResourceManager.GetString("TheSettingsWillBeRevertedToTheirPreviousValues", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheSpanOfThisModelIsOver() As String
            Get
                Return ResourceManager.GetString("TheSpanOfThisModelIsOver", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheStageHasAutomaticallyBeenUnlocked() As String
            Get
                Return ResourceManager.GetString("TheStageHasAutomaticallyBeenUnlocked", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheSurfaceAirDensityShouldMatchMineMeasurementsNote() As String
            Get
                Return ResourceManager.GetString("TheSurfaceAirDensityShouldMatchMineMeasurementsNote", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheSurfaceBarometricPressureShouldMatchMineMeasurements() As String
            Get
                Return ResourceManager.GetString("TheSurfaceBarometricPressureShouldMatchMineMeasurements", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheSurfaceElevationInTheSettingsEnvironmentIsInconsistentWithTheHighestModelElevationTheSurfaceElevationMustBeSetToTheMineGridElevationAtSurface() As String
            Get
                Return ResourceManager.GetString("TheSurfaceElevationInTheSettingsEnvironmentIsInconsistentWithTheHighestModelE" &
                        "levationTheSurfaceElevationMustBeSetToTheMineGridElevationAtSurface", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheSurfaceTemperatureShouldMatchMineMeasurements() As String
            Get
                Return ResourceManager.GetString("TheSurfaceTemperatureShouldMatchMineMeasurements", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheTrackNeedsToBeContiguousToAllowGraphing() As String
            Get
                Return ResourceManager.GetString("TheTrackNeedsToBeContiguousToAllowGraphing", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TheWaterwaysNeedsToBeContiguousToAllowGraphing() As String
            Get
                Return ResourceManager.GetString("TheWaterwaysNeedsToBeContiguousToAllowGraphing", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThickPVC() As String
            Get
                Return ResourceManager.GetString("ThickPVC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThinPVC() As String
            Get
                Return ResourceManager.GetString("ThinPVC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisActionCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("ThisActionCannotBeUndone", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisCanBeUsedToAssistWithModelValidationAndCalibration() As String
            Get
                Return ResourceManager.GetString("ThisCanBeUsedToAssistWithModelValidationAndCalibration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisFeatureCanBeTurnedOffInTheSettings() As String
            Get
                Return ResourceManager.GetString("ThisFeatureCanBeTurnedOffInTheSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisFileCannotBeLoadedDueToLicenseRestrictions() As String
            Get
                Return ResourceManager.GetString("ThisFileCannotBeLoadedDueToLicenseRestrictions", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisFileIsPasswordProtectedOpenTheFilesIndividuallyAndRemoveThePassword() As String
            Get
                Return ResourceManager.GetString("ThisFileIsPasswordProtectedOpenTheFilesIndividuallyAndRemoveThePassword", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisFunctionIsNotSupportedIn64BitModeVentsimVisual() As String
            Get
                Return ResourceManager.GetString("ThisFunctionIsNotSupportedIn64BitModeVentsimVisual", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisFunctionWillRestoreTheentsimVisualStartupDefaultsAndOverwriteAnyCurrentlyLoadedDefaultsAndFanDatabasesAreYouSureYouWishToContinue() As String
            Get
                Return ResourceManager.GetString("ThisFunctionWillRestoreTheentsimVisualStartupDefaultsAndOverwriteAnyCurrentl" &
                        "yLoadedDefaultsAndFanDatabasesAreYouSureYouWishToContinue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisFunctionWillSearch() As String
            Get
                Return ResourceManager.GetString("ThisFunctionWillSearch", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisIsABetaTestFunctionOnlyItMayNotProvideMeaningful() As String
            Get
                Return ResourceManager.GetString("ThisIsABetaTestFunctionOnlyItMayNotProvideMeaningful", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisLicenseHasBeenCancelled() As String
            Get
                Return ResourceManager.GetString("ThisLicenseHasBeenCancelled", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisMayBeBecauseTheDataIsInANonGraphicalSpreadsheet() As String
            Get
                Return ResourceManager.GetString("ThisMayBeBecauseTheDataIsInANonGraphicalSpreadsheet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisMayOverwriteSomeOfYourExistingSettings() As String
            Get
                Return ResourceManager.GetString("ThisMayOverwriteSomeOfYourExistingSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisNewVersionMayNotActivate() As String
            Get
                Return ResourceManager.GetString("ThisNewVersionMayNotActivate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisRoutineAttemptsToGroupNearbyReferenceGraphicsWireframesOrSolidsToCreateAnAirwayYouWillNeedToMoveAndAdjustAirwaysAfterThisProcessToCreateAWorkableNetwork() As String
            Get
                Return ResourceManager.GetString("ThisRoutineAttemptsToGroupNearbyReferenceGraphicsWireframesOrSolidsToCreateAn" &
                        "AirwayYouWillNeedToMoveAndAdjustAirwaysAfterThisProcessToCreateAWorkableNetwork" &
                        "", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisSettingHasBeenSetInTheStageManager() As String
            Get
                Return ResourceManager.GetString("ThisSettingHasBeenSetInTheStageManager", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisStationNameAlreadyExistsDoYouWantToMoveTheExistingStationToThisAirway() As String
            Get
                Return ResourceManager.GetString("ThisStationNameAlreadyExistsDoYouWantToMoveTheExistingStationToThisAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisValueIsActivatedIfTheAirwayHasRestrictPreventReversalInTheEditSettingsAndTheAirflowReversesThePrimaryResistanceValueIsUsedInAllOtherCases() As String
            Get
                Return ResourceManager.GetString("ThisValueIsActivatedIfTheAirwayHasRestrictPreventReversalInTheEditSettingsAnd" &
                        "TheAirflowReversesThePrimaryResistanceValueIsUsedInAllOtherCases", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisVersionWasReleasedAfterYourMaintenanceExpired() As String
            Get
                Return ResourceManager.GetString("ThisVersionWasReleasedAfterYourMaintenanceExpired", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisViewNameAlreadyExistsDoYouWantToOverwrite() As String
            Get
                Return ResourceManager.GetString("ThisViewNameAlreadyExistsDoYouWantToOverwrite", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillBeRemoved() As String
            Get
                Return ResourceManager.GetString("ThisWillBeRemoved", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillCalculateANameForAllAirwaysWithoutNamesAreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("ThisWillCalculateANameForAllAirwaysWithoutNamesAreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillCalculateANameForAllNodesWithoutNames() As String
            Get
                Return ResourceManager.GetString("ThisWillCalculateANameForAllNodesWithoutNames", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillCalculatedANameForSelectedAirways() As String
            Get
                Return ResourceManager.GetString("ThisWillCalculatedANameForSelectedAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillClearAllExistingAuditResults() As String
            Get
                Return ResourceManager.GetString("ThisWillClearAllExistingAuditResults", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillCombine() As String
            Get
                Return ResourceManager.GetString("ThisWillCombine", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillConvertDuctAndLeakageIntoNormalAirways() As String
            Get
                Return ResourceManager.GetString("ThisWillConvertDuctAndLeakageIntoNormalAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillConvertTheFixedFlowIntoAnEquivalentOrifice() As String
            Get
                Return ResourceManager.GetString("ThisWillConvertTheFixedFlowIntoAnEquivalentOrifice", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillConvertTheFixedFlowToAnEquivalentRegulator() As String
            Get
                Return ResourceManager.GetString("ThisWillConvertTheFixedFlowToAnEquivalentRegulator", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillCreateFanIdentifiers() As String
            Get
                Return ResourceManager.GetString("ThisWillCreateFanIdentifiers", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillDeleteTheSelectedArchive() As String
            Get
                Return ResourceManager.GetString("ThisWillDeleteTheSelectedArchive", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillDeleteTheSelectedBackupAreYouSureYouWantToDo() As String
            Get
                Return ResourceManager.GetString("ThisWillDeleteTheSelectedBackupAreYouSureYouWantToDo", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillDeleteTheSelectedGroupOfArchives() As String
            Get
                Return ResourceManager.GetString("ThisWillDeleteTheSelectedGroupOfArchives", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillDeleteTheSelectedGroupOfBackupsAreYouSureYou() As String
            Get
                Return ResourceManager.GetString("ThisWillDeleteTheSelectedGroupOfBackupsAreYouSureYou", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillFixTheLengthOfAll() As String
            Get
                Return ResourceManager.GetString("ThisWillFixTheLengthOfAll", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillIncreaseTheFileSize() As String
            Get
                Return ResourceManager.GetString("ThisWillIncreaseTheFileSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillMove() As String
            Get
                Return ResourceManager.GetString("ThisWillMove", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillPermanentlyAlterYourCoordinatesByMirroringTheValuesAroundTheFocusPointOnTheScreen() As String
            Get
                Return ResourceManager.GetString("ThisWillPermanentlyAlterYourCoordinatesByMirroringTheValuesAroundTheFocusPoin" &
                        "tOnTheScreen", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRemoveAllExistingLevels() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveAllExistingLevels", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRemoveAllReferencedGraphicsFromTheNetwork() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveAllReferencedGraphicsFromTheNetwork", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRemoveSharedAirwaysOnTheMessageBoxFromOtherStagesDoYouWantToMakeTheseAirwaysUniqueToPreventThis() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveSharedAirwaysOnTheMessageBoxFromOtherStagesDoYouWantToMakeThese" &
                        "AirwaysUniqueToPreventThis", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRemoveSharedAirwaysOnTheTrackFromOtherStagesDoYouWantToMakeTheseAirwaysUniqueToPreventThis() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveSharedAirwaysOnTheTrackFromOtherStagesDoYouWantToMakeTheseAirwa" &
                        "ysUniqueToPreventThis", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRemoveTheRegulator() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveTheRegulator", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRemoveThisFanAndAlsoCurveVariationsOfThisFan() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveThisFanAndAlsoCurveVariationsOfThisFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRemoveThisFanCurveVariation() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveThisFanCurveVariation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRemoveThisStationEtc() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveThisStationEtc", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillReplaceExistingLevels() As String
            Get
                Return ResourceManager.GetString("ThisWillReplaceExistingLevels", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillResetAllThisCatagorySettingsToDefaults() As String
            Get
                Return ResourceManager.GetString("ThisWillResetAllThisCatagorySettingsToDefaults", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillResetTheExistingAnnualFlywheelResults() As String
            Get
                Return ResourceManager.GetString("ThisWillResetTheExistingAnnualFlywheelResults", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRestoreAnyChangesMadeSinceTheFormWasLoadedOrSavedAreYouSure() As String
            Get
                Return ResourceManager.GetString("ThisWillRestoreAnyChangesMadeSinceTheFormWasLoadedOrSavedAreYouSure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRestoreTheOriginalImage() As String
            Get
                Return ResourceManager.GetString("ThisWillRestoreTheOriginalImage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillRestoreTheOriginalImageAndClearAllDataPoints() As String
            Get
                Return ResourceManager.GetString("ThisWillRestoreTheOriginalImageAndClearAllDataPoints", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillScaleAllAirwaySizesByAnInputFactorResistancesWillBeScaledAccordinglyUnlessFixed() As String
            Get
                Return ResourceManager.GetString("ThisWillScaleAllAirwaySizesByAnInputFactorResistancesWillBeScaledAccordinglyU" &
                        "nlessFixed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillScaleAllNetworkModelCoordinatesByAnInputFactorUnlessAirwayLengthsAreAlreadyFixedTheyWillAlsoBeScaled() As String
            Get
                Return ResourceManager.GetString("ThisWillScaleAllNetworkModelCoordinatesByAnInputFactorUnlessAirwayLengthsAreA" &
                        "lreadyFixedTheyWillAlsoBeScaled", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillStoreTheCurrentColourAndDataDisplaySettingAs() As String
            Get
                Return ResourceManager.GetString("ThisWillStoreTheCurrentColourAndDataDisplaySettingAs", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ThisWillUnfixAndRecalculateTheLengthOfAll() As String
            Get
                Return ResourceManager.GetString("ThisWillUnfixAndRecalculateTheLengthOfAll", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Time() As String
            Get
                Return ResourceManager.GetString("Time", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimedScreenCaptureStarted() As String
            Get
                Return ResourceManager.GetString("TimedScreenCaptureStarted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeFromStart() As String
            Get
                Return ResourceManager.GetString("TimeFromStart", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TIMELAPSEVIDEORECORDINGSTARTED() As String
            Get
                Return ResourceManager.GetString("TIMELAPSEVIDEORECORDINGSTARTED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeLimitDynamic() As String
            Get
                Return ResourceManager.GetString("TimeLimitDynamic", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeLimitDynamic1() As String
            Get
                Return ResourceManager.GetString("TimeLimitDynamic1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeLimitDynamicDescription() As String
            Get
                Return ResourceManager.GetString("TimeLimitDynamicDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeMinutes() As String
            Get
                Return ResourceManager.GetString("TimeMinutes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeOfLastEdit() As String
            Get
                Return ResourceManager.GetString("TimeOfLastEdit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeRangeEnd() As String
            Get
                Return ResourceManager.GetString("TimeRangeEnd", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeRangeEnd1() As String
            Get
                Return ResourceManager.GetString("TimeRangeEnd1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeRangeStart() As String
            Get
                Return ResourceManager.GetString("TimeRangeStart", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeRangeStart1() As String
            Get
                Return ResourceManager.GetString("TimeRangeStart1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeRemaining() As String
            Get
                Return ResourceManager.GetString("TimeRemaining", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeSinceLastEdit() As String
            Get
                Return ResourceManager.GetString("TimeSinceLastEdit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TimeToRefugeBay() As String
            Get
                Return ResourceManager.GetString("TimeToRefugeBay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ton() As String
            Get
                Return ResourceManager.GetString("ton", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Tonnes() As String
            Get
                Return ResourceManager.GetString("Tonnes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TonnesBlasted() As String
            Get
                Return ResourceManager.GetString("TonnesBlasted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ToolCanOnlyBeUsedOnMultipleFansInParallel() As String
            Get
                Return ResourceManager.GetString("ToolCanOnlyBeUsedOnMultipleFansInParallel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManyDataPointsLimitIs80() As String
            Get
                Return ResourceManager.GetString("TooManyDataPointsLimitIs80", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManyDataPointsToConvert() As String
            Get
                Return ResourceManager.GetString("TooManyDataPointsToConvert", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManyEventTimeIntervalsReduceTheEventTotalTimeOrIncrease() As String
            Get
                Return ResourceManager.GetString("TooManyEventTimeIntervalsReduceTheEventTotalTimeOrIncrease", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManyFanTypesEnteredLimit1000Types() As String
            Get
                Return ResourceManager.GetString("TooManyFanTypesEnteredLimit1000Types", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManyHeatTypesEnteredLimit250Types() As String
            Get
                Return ResourceManager.GetString("TooManyHeatTypesEnteredLimit250Types", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManyMatchesTryToImproveTheSearchText() As String
            Get
                Return ResourceManager.GetString("TooManyMatchesTryToImproveTheSearchText", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManyPresetShapesSpecified() As String
            Get
                Return ResourceManager.GetString("TooManyPresetShapesSpecified", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManySavedViewsPleaseDeleteOneAndTryAgain() As String
            Get
                Return ResourceManager.GetString("TooManySavedViewsPleaseDeleteOneAndTryAgain", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooManyValuesEnteredLimit100Types() As String
            Get
                Return ResourceManager.GetString("TooManyValuesEnteredLimit100Types", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooMuchDataToDisplayReduceTheDynamicUpdateFrequency() As String
            Get
                Return ResourceManager.GetString("TooMuchDataToDisplayReduceTheDynamicUpdateFrequency", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooMuchDXFDataToLoad() As String
            Get
                Return ResourceManager.GetString("TooMuchDXFDataToLoad", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TooMuchReferenceDataSelected() As String
            Get
                Return ResourceManager.GetString("TooMuchReferenceDataSelected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ToPreventWastedStorageSpaceFilesOlderThanAWeekAreReduced() As String
            Get
                Return ResourceManager.GetString("ToPreventWastedStorageSpaceFilesOlderThanAWeekAreReduced", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ToRetainYourCoordinatesAndOnlyReverseTheDisplayedDirectionUseTheSettingsCoordinatesToAdjustTheAxisOrientationInstead() As String
            Get
                Return ResourceManager.GetString("ToRetainYourCoordinatesAndOnlyReverseTheDisplayedDirectionUseTheSettingsCoord" &
                        "inatesToAdjustTheAxisOrientationInstead", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ToSetUnitsPerTimeSegmentFirstEnableTheEnterUnitsByTimeOption() As String
            Get
                Return ResourceManager.GetString("ToSetUnitsPerTimeSegmentFirstEnableTheEnterUnitsByTimeOption", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Total() As String
            Get
                Return ResourceManager.GetString("Total", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TOTALCaps() As String
            Get
                Return ResourceManager.GetString("TOTALCaps", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TotalCost() As String
            Get
                Return ResourceManager.GetString("TotalCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TotalHeating() As String
            Get
                Return ResourceManager.GetString("TotalHeating", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TOTALHEATSUMMARY() As String
            Get
                Return ResourceManager.GetString("TOTALHEATSUMMARY", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TotalP() As String
            Get
                Return ResourceManager.GetString("TotalP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TotalPotentialCostSavings() As String
            Get
                Return ResourceManager.GetString("TotalPotentialCostSavings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TotalPower() As String
            Get
                Return ResourceManager.GetString("TotalPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property totalPressureFanCurveInUse() As String
            Get
                Return ResourceManager.GetString("totalPressureFanCurveInUse", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TotalRefrigeration() As String
            Get
                Return ResourceManager.GetString("TotalRefrigeration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TotalStrataHeat() As String
            Get
                Return ResourceManager.GetString("TotalStrataHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TotalUserInputHeat() As String
            Get
                Return ResourceManager.GetString("TotalUserInputHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property trackAirways() As String
            Get
                Return ResourceManager.GetString("trackAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TrackIsNotStaged() As String
            Get
                Return ResourceManager.GetString("TrackIsNotStaged", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TrackStartSet() As String
            Get
                Return ResourceManager.GetString("TrackStartSet", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
