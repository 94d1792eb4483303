Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property NoDustProfileResultsToShow() As String
            Get
                Return ResourceManager.GetString("NoDustProfileResultsToShow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoDustSourcesArePresent() As String
            Get
                Return ResourceManager.GetString("NoDustSourcesArePresent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoEscapeRouteFound() As String
            Get
                Return ResourceManager.GetString("NoEscapeRouteFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoEscapeRouteFoundTitle() As String
            Get
                Return ResourceManager.GetString("NoEscapeRouteFoundTitle", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoEscapeWayAndPreferredRoutes() As String
            Get
                Return ResourceManager.GetString("NoEscapeWayAndPreferredRoutes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoEthernetConnection() As String
            Get
                Return ResourceManager.GetString("NoEthernetConnection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoEventsFound() As String
            Get
                Return ResourceManager.GetString("NoEventsFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoExplosionSourcesFound() As String
            Get
                Return ResourceManager.GetString("NoExplosionSourcesFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoExplosive() As String
            Get
                Return ResourceManager.GetString("NoExplosive", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFan() As String
            Get
                Return ResourceManager.GetString("NoFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFanAvailableToMatchRequiredFlow() As String
            Get
                Return ResourceManager.GetString("NoFanAvailableToMatchRequiredFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFanAvailableToMatchRequiredFlow1() As String
            Get
                Return ResourceManager.GetString("NoFanAvailableToMatchRequiredFlow1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFanCurveAvailable() As String
            Get
                Return ResourceManager.GetString("NoFanCurveAvailable", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFanDiameterOrArea() As String
            Get
                Return ResourceManager.GetString("NoFanDiameterOrArea", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFanDischarge() As String
            Get
                Return ResourceManager.GetString("NoFanDischarge", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFanFound() As String
            Get
                Return ResourceManager.GetString("NoFanFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFansAvailable() As String
            Get
                Return ResourceManager.GetString("NoFansAvailable", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFansAvailable1() As String
            Get
                Return ResourceManager.GetString("NoFansAvailable1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFansInSelectedAirways() As String
            Get
                Return ResourceManager.GetString("NoFansInSelectedAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFansSwitchedOff() As String
            Get
                Return ResourceManager.GetString("NoFansSwitchedOff", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFindSelectionMade() As String
            Get
                Return ResourceManager.GetString("NoFindSelectionMade", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoFuelTypeHasBeenEnteredForTheEvent() As String
            Get
                Return ResourceManager.GetString("NoFuelTypeHasBeenEnteredForTheEvent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoGapsFound() As String
            Get
                Return ResourceManager.GetString("NoGapsFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoGasSourcesHaveBeenPlaced() As String
            Get
                Return ResourceManager.GetString("NoGasSourcesHaveBeenPlaced", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoGroundSpecified() As String
            Get
                Return ResourceManager.GetString("NoGroundSpecified", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoHeatSource() As String
            Get
                Return ResourceManager.GetString("NoHeatSource", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoHeatTrack() As String
            Get
                Return ResourceManager.GetString("NoHeatTrack", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoLogVentilationStationsWereFound() As String
            Get
                Return ResourceManager.GetString("NoLogVentilationStationsWereFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoLowPressureOrNegatedFansFound() As String
            Get
                Return ResourceManager.GetString("NoLowPressureOrNegatedFansFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoMasterTemplateItemsHaveBeenChosen() As String
            Get
                Return ResourceManager.GetString("NoMasterTemplateItemsHaveBeenChosen", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoMatchingFileFoundFor() As String
            Get
                Return ResourceManager.GetString("NoMatchingFileFoundFor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoMoreRowsAvailable() As String
            Get
                Return ResourceManager.GetString("NoMoreRowsAvailable", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoMoreThanTwoAirwaysCanBeSelected() As String
            Get
                Return ResourceManager.GetString("NoMoreThanTwoAirwaysCanBeSelected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoName() As String
            Get
                Return ResourceManager.GetString("NoName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property none() As String
            Get
                Return ResourceManager.GetString("none", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property noOfHeatSensitivityTrials() As String
            Get
                Return ResourceManager.GetString("noOfHeatSensitivityTrials", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property noOfHeatSensitivityTrialsDescription() As String
            Get
                Return ResourceManager.GetString("noOfHeatSensitivityTrialsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoParallelFanConfigurations() As String
            Get
                Return ResourceManager.GetString("NoParallelFanConfigurations", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoPathCouldBeFound() As String
            Get
                Return ResourceManager.GetString("NoPathCouldBeFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoPathHasBeenSelected() As String
            Get
                Return ResourceManager.GetString("NoPathHasBeenSelected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoPotentialAirwayOptimisationsWereFound() As String
            Get
                Return ResourceManager.GetString("NoPotentialAirwayOptimisationsWereFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoProblemsWereFound() As String
            Get
                Return ResourceManager.GetString("NoProblemsWereFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoQuestionsToBeAnsweredPleaseRestartTheAuditProcessOrAddAQuestionToContinue() As String
            Get
                Return ResourceManager.GetString("NoQuestionsToBeAnsweredPleaseRestartTheAuditProcessOrAddAQuestionToContinue",  _
                        resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoQuickViewAvailable2() As String
            Get
                Return ResourceManager.GetString("NoQuickViewAvailable2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoRecordedEventsExistForThisAirwayEnsureTheLOGFunction() As String
            Get
                Return ResourceManager.GetString("NoRecordedEventsExistForThisAirwayEnsureTheLOGFunction", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoRecordsHaveBeenRecorded() As String
            Get
                Return ResourceManager.GetString("NoRecordsHaveBeenRecorded", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoRecordsRequireSynchronisationReconnectingToDatabase() As String
            Get
                Return ResourceManager.GetString("NoRecordsRequireSynchronisationReconnectingToDatabase", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoReferencesVisible() As String
            Get
                Return ResourceManager.GetString("NoReferencesVisible", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoRegulatorsInSelectedAirways() As String
            Get
                Return ResourceManager.GetString("NoRegulatorsInSelectedAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Noresultsfound() As String
            Get
                Return ResourceManager.GetString("Noresultsfound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Noresultsfound1() As String
            Get
                Return ResourceManager.GetString("Noresultsfound1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NormalFans() As String
            Get
                Return ResourceManager.GetString("NormalFans", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NormalOperation() As String
            Get
                Return ResourceManager.GetString("NormalOperation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NorthArrowColour() As String
            Get
                Return ResourceManager.GetString("NorthArrowColour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NorthArrowColourDescription() As String
            Get
                Return ResourceManager.GetString("NorthArrowColourDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Northing() As String
            Get
                Return ResourceManager.GetString("Northing", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NorthingOrientation() As String
            Get
                Return ResourceManager.GetString("NorthingOrientation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NorthingOrientationDescription() As String
            Get
                Return ResourceManager.GetString("NorthingOrientationDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSensorsCanBeFound() As String
            Get
                Return ResourceManager.GetString("NoSensorsCanBeFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSensorsMappedToAirwaysYet() As String
            Get
                Return ResourceManager.GetString("NoSensorsMappedToAirwaysYet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSensorsToEdit() As String
            Get
                Return ResourceManager.GetString("NoSensorsToEdit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSolutionFoundCheckForRecirculation() As String
            Get
                Return ResourceManager.GetString("NoSolutionFoundCheckForRecirculation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSolutionFoundCheckForRecirculation1() As String
            Get
                Return ResourceManager.GetString("NoSolutionFoundCheckForRecirculation1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSourcingToolREPORTSHaveBeenPlaced() As String
            Get
                Return ResourceManager.GetString("NoSourcingToolREPORTSHaveBeenPlaced", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSpareSensorMemoryAvailablePleaseReduceTheNumberOf() As String
            Get
                Return ResourceManager.GetString("NoSpareSensorMemoryAvailablePleaseReduceTheNumberOf", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSpareStagesAreAvailable() As String
            Get
                Return ResourceManager.GetString("NoSpareStagesAreAvailable", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoStageSelected() As String
            Get
                Return ResourceManager.GetString("NoStageSelected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoStalledFansFound() As String
            Get
                Return ResourceManager.GetString("NoStalledFansFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoStaticPressure() As String
            Get
                Return ResourceManager.GetString("NoStaticPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoStaticPressuresHaveBeenEntered() As String
            Get
                Return ResourceManager.GetString("NoStaticPressuresHaveBeenEntered", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoSurfaceConnectionsCannotSimulateHeat() As String
            Get
                Return ResourceManager.GetString("NoSurfaceConnectionsCannotSimulateHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoTablesFound() As String
            Get
                Return ResourceManager.GetString("NoTablesFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotApplicableToJetFans() As String
            Get
                Return ResourceManager.GetString("NotApplicableToJetFans", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotAssigned() As String
            Get
                Return ResourceManager.GetString("NotAssigned", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotATemplateFile() As String
            Get
                Return ResourceManager.GetString("NotATemplateFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotAVentsimFile() As String
            Get
                Return ResourceManager.GetString("NotAVentsimFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotAVentsimVisualFileVentsimCanOnlyInheritFromAVisualFileIfAVentsim39FileWasChosenConvertItToAVentsimVisualFileBeforeSelecting() As String
            Get
                Return ResourceManager.GetString("NotAVentsimVisualFileVentsimCanOnlyInheritFromAVisualFileIfAVentsim39FileWasChosen"& _ 
                        "ConvertItToAVentsimVisualFileBeforeSelecting", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoteArchivedStationsEtc() As String
            Get
                Return ResourceManager.GetString("NoteArchivedStationsEtc", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoteMovingRecordsToAEtc() As String
            Get
                Return ResourceManager.GetString("NoteMovingRecordsToAEtc", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoteNVPCanCauseNaturalVariabilityInResultsAffectingTheGoalSeeker() As String
            Get
                Return ResourceManager.GetString("NoteNVPCanCauseNaturalVariabilityInResultsAffectingTheGoalSeeker", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Notes() As String
            Get
                Return ResourceManager.GetString("Notes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotesNotFound() As String
            Get
                Return ResourceManager.GetString("NotesNotFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotExplosive() As String
            Get
                Return ResourceManager.GetString("NotExplosive", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NothingToDo() As String
            Get
                Return ResourceManager.GetString("NothingToDo", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NothingToRedo() As String
            Get
                Return ResourceManager.GetString("NothingToRedo", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NothingToUndo() As String
            Get
                Return ResourceManager.GetString("NothingToUndo", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoThoroughfare() As String
            Get
                Return ResourceManager.GetString("NoThoroughfare", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoThoroughfareTooltip() As String
            Get
                Return ResourceManager.GetString("NoThoroughfareTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotifyOfChangeToFrictionFactor() As String
            Get
                Return ResourceManager.GetString("NotifyOfChangeToFrictionFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotifyOfChangeToRoughness() As String
            Get
                Return ResourceManager.GetString("NotifyOfChangeToRoughness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoTimePeriodHasBeenEnteredForTheEvent() As String
            Get
                Return ResourceManager.GetString("NoTimePeriodHasBeenEnteredForTheEvent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoTotalEfficienciesHaveBeenEntered() As String
            Get
                Return ResourceManager.GetString("NoTotalEfficienciesHaveBeenEntered", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoTotalEfficiency() As String
            Get
                Return ResourceManager.GetString("NoTotalEfficiency", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoTotalPressure() As String
            Get
                Return ResourceManager.GetString("NoTotalPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoTotalPressuresHaveBeenEntered() As String
            Get
                Return ResourceManager.GetString("NoTotalPressuresHaveBeenEntered", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotRecommendedHigherThan500() As String
            Get
                Return ResourceManager.GetString("NotRecommendedHigherThan500", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotRecommendedLowerThan100() As String
            Get
                Return ResourceManager.GetString("NotRecommendedLowerThan100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotRecommendedLowerThan2() As String
            Get
                Return ResourceManager.GetString("NotRecommendedLowerThan2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Notreversed() As String
            Get
                Return ResourceManager.GetString("Notreversed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NotSet() As String
            Get
                Return ResourceManager.GetString("NotSet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NoUnacceptableRecirculationWasFound() As String
            Get
                Return ResourceManager.GetString("NoUnacceptableRecirculationWasFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property November() As String
            Get
                Return ResourceManager.GetString("November", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NOx() As String
            Get
                Return ResourceManager.GetString("NOx", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NPVRate() As String
            Get
                Return ResourceManager.GetString("NPVRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NPVRateDescription() As String
            Get
                Return ResourceManager.GetString("NPVRateDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NuisanceDust() As String
            Get
                Return ResourceManager.GetString("NuisanceDust", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Number() As String
            Get
                Return ResourceManager.GetString("Number", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberDuctsInUse() As String
            Get
                Return ResourceManager.GetString("NumberDuctsInUse", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberIndex() As String
            Get
                Return ResourceManager.GetString("NumberIndex", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberOfAirwaysThatCouldBeAssignedToNewTunnelPresets() As String
            Get
                Return ResourceManager.GetString("NumberOfAirwaysThatCouldBeAssignedToNewTunnelPresets", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberOfAirwaysThatHaveNowBeenAssignedToExistingTunnelPresets() As String
            Get
                Return ResourceManager.GetString("NumberOfAirwaysThatHaveNowBeenAssignedToExistingTunnelPresets", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberOfAirwaysToBuild() As String
            Get
                Return ResourceManager.GetString("NumberOfAirwaysToBuild", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberOfFans() As String
            Get
                Return ResourceManager.GetString("NumberOfFans", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberOfFansTooltip() As String
            Get
                Return ResourceManager.GetString("NumberOfFansTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberOfNewTunnelPresetsThatHaveBeenAdded() As String
            Get
                Return ResourceManager.GetString("NumberOfNewTunnelPresetsThatHaveBeenAdded", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberOfNewTunnelPresetsThatWouldBeAdded() As String
            Get
                Return ResourceManager.GetString("NumberOfNewTunnelPresetsThatWouldBeAdded", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberOfPeople() As String
            Get
                Return ResourceManager.GetString("NumberOfPeople", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NumberUnique() As String
            Get
                Return ResourceManager.GetString("NumberUnique", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NVP() As String
            Get
                Return ResourceManager.GetString("NVP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property O2Consumed() As String
            Get
                Return ResourceManager.GetString("O2Consumed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Obstruct() As String
            Get
                Return ResourceManager.GetString("Obstruct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Obstructed_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Obstructed_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property Obstruction() As String
            Get
                Return ResourceManager.GetString("Obstruction", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ObstructToolTip() As String
            Get
                Return ResourceManager.GetString("ObstructToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property October() As String
            Get
                Return ResourceManager.GetString("October", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Off() As String
            Get
                Return ResourceManager.GetString("Off", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OFF2() As String
            Get
                Return ResourceManager.GetString("OFF2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Ohms() As String
            Get
                Return ResourceManager.GetString("Ohms", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OK() As String
            Get
                Return ResourceManager.GetString("OK", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ON2() As String
            Get
                Return ResourceManager.GetString("ON2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property onAirwayIndex() As String
            Get
                Return ResourceManager.GetString("onAirwayIndex", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OnceRecordsHaveBeenSynchronisedToTheNewLocationThey() As String
            Get
                Return ResourceManager.GetString("OnceRecordsHaveBeenSynchronisedToTheNewLocationThey", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OneOfMoreOfTheInputValuesIsInvalidPleaseCorrectAndTryAgain() As String
            Get
                Return ResourceManager.GetString("OneOfMoreOfTheInputValuesIsInvalidPleaseCorrectAndTryAgain", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OneOfMoreOfTheInputValuesIsInvalidPleaseCorrectAndTryAgain1() As String
            Get
                Return ResourceManager.GetString("OneOfMoreOfTheInputValuesIsInvalidPleaseCorrectAndTryAgain1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OneWayFlowBackResistanceDescription() As String
            Get
                Return ResourceManager.GetString("OneWayFlowBackResistanceDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Only75dpiSavingSupported() As String
            Get
                Return ResourceManager.GetString("Only75dpiSavingSupported", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OnlyOneConveyorAllowedPerAirway() As String
            Get
                Return ResourceManager.GetString("OnlyOneConveyorAllowedPerAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OnlyOneWaterwayAllowedPerAirway() As String
            Get
                Return ResourceManager.GetString("OnlyOneWaterwayAllowedPerAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ONOFF() As String
            Get
                Return ResourceManager.GetString("ONOFF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OnTracks() As String
            Get
                Return ResourceManager.GetString("OnTracks", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OPCServer() As String
            Get
                Return ResourceManager.GetString("OPCServer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OPEN() As String
            Get
                Return ResourceManager.GetString("OPEN", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OpenDynamicResultsGraph() As String
            Get
                Return ResourceManager.GetString("OpenDynamicResultsGraph", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OpenEnds() As String
            Get
                Return ResourceManager.GetString("OpenEnds", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OpenEndsNotFound() As String
            Get
                Return ResourceManager.GetString("OpenEndsNotFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Opening() As String
            Get
                Return ResourceManager.GetString("Opening", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OpeningTime() As String
            Get
                Return ResourceManager.GetString("OpeningTime", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OpenOrDragAndDropAFanCurvePictureOrPdf() As String
            Get
                Return ResourceManager.GetString("OpenOrDragAndDropAFanCurvePictureOrPdf", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property OpenOutputFile2() As String
            Get
                Return ResourceManager.GetString("OpenOutputFile2", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
