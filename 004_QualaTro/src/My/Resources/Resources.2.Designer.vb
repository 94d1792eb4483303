Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Looks up a localized string similar to Airways deleted from Unused Stages.
        '''</summary>
        Public ReadOnly Property AirwaysDeletedFromUnusedStages() As String
            Get
                Return ResourceManager.GetString("AirwaysDeletedFromUnusedStages", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways designated to surface.
        '''</summary>
        Public ReadOnly Property AirwaysDesignatedToSurface() As String
            Get
                Return ResourceManager.GetString("AirwaysDesignatedToSurface", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways segments.
        '''</summary>
        Public ReadOnly Property AirwaySegments() As String
            Get
                Return ResourceManager.GetString("AirwaySegments", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways segments selected total length.
        '''</summary>
        Public ReadOnly Property AirwaySegmentsSelectedTotalLength() As String
            Get
                Return ResourceManager.GetString("AirwaySegmentsSelectedTotalLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways selected.
        '''</summary>
        Public ReadOnly Property Airwayselected() As String
            Get
                Return ResourceManager.GetString("Airwayselected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways for conveyor construction must be selected first.
        '''</summary>
        Public ReadOnly Property AirwaysForConveyorConstructionMustBeSelectedFirst() As String
            Get
                Return ResourceManager.GetString("AirwaysForConveyorConstructionMustBeSelectedFirst", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways for vent duct construction must be selected first.
        '''</summary>
        Public ReadOnly Property AirwaysForVentDuctConstructionMustBeSelectedFirst() As String
            Get
                Return ResourceManager.GetString("AirwaysForVentDuctConstructionMustBeSelectedFirst", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways for waterway construction must be selected first.
        '''</summary>
        Public ReadOnly Property AirwaysForWaterwayConstructionMustBeSelectedFirst() As String
            Get
                Return ResourceManager.GetString("AirwaysForWaterwayConstructionMustBeSelectedFirst", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway shape.
        '''</summary>
        Public ReadOnly Property AirwayShape() As String
            Get
                Return ResourceManager.GetString("AirwayShape", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The cross sectional shape of the airway, as seen looking down the airway.
        '''</summary>
        Public ReadOnly Property AirwayShapeDescription() As String
            Get
                Return ResourceManager.GetString("AirwayShapeDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway shape quality.
        '''</summary>
        Public ReadOnly Property AirwayShapeQuality() As String
            Get
                Return ResourceManager.GetString("AirwayShapeQuality", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The quality of that both cross sectional shape accurately reflects the true shape of the airway, and that the shape tapers smoothly and realistically as it narrows.
        '''</summary>
        Public ReadOnly Property AirwayShapeQualityDescription() As String
            Get
                Return ResourceManager.GetString("AirwayShapeQualityDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway shapes should be consistent with similar airways (look for &apos;attributes&apos; tab).
        '''</summary>
        Public ReadOnly Property AirwayShapesShouldBeConsistentWithSimilarAirwaysLook() As String
            Get
                Return ResourceManager.GetString("AirwayShapesShouldBeConsistentWithSimilarAirwaysLook", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway&apos;s cross sectional shape as seen when looking along the airways length.
        '''</summary>
        Public ReadOnly Property AirwayShapeTooltip() As String
            Get
                Return ResourceManager.GetString("AirwayShapeTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The shock factor ascribed to this airway; shock factor is a dimensionless quantity which relates to a pressure loss due to shock across this airway, as a proportion of the airway&apos;s dynamic pressure.
        '''</summary>
        Public ReadOnly Property AirwayShockFactorToolTip() As String
            Get
                Return ResourceManager.GetString("AirwayShockFactorToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway size.
        '''</summary>
        Public ReadOnly Property AirwaySize() As String
            Get
                Return ResourceManager.GetString("AirwaySize", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway size optimisation.
        '''</summary>
        Public ReadOnly Property AirwaySizeOptimisation() As String
            Get
                Return ResourceManager.GetString("AirwaySizeOptimisation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway size problems.
        '''</summary>
        Public ReadOnly Property AirwaySizeProblems() As String
            Get
                Return ResourceManager.GetString("AirwaySizeProblems", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway size &amp; shape.
        '''</summary>
        Public ReadOnly Property AirwaySizeShape() As String
            Get
                Return ResourceManager.GetString("AirwaySizeShape", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway size should be consistent with similar airways look for &apos;attributes&apos; tab.
        '''</summary>
        Public ReadOnly Property AirwaySizeShouldBeConsistentWithSimilarAirwaysLookFor() As String
            Get
                Return ResourceManager.GetString("AirwaySizeShouldBeConsistentWithSimilarAirwaysLookFor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways must be connected.
        '''</summary>
        Public ReadOnly Property AirwaysMustBeConnected() As String
            Get
                Return ResourceManager.GetString("AirwaysMustBeConnected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways names have been updated.
        '''</summary>
        Public ReadOnly Property AirwaysNamesHaveBeenUpdated() As String
            Get
                Return ResourceManager.GetString("AirwaysNamesHaveBeenUpdated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All copied airways have been successfully pasted into the model.
        '''</summary>
        Public ReadOnly Property AirwaysPastedIntoModel() As String
            Get
                Return ResourceManager.GetString("AirwaysPastedIntoModel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways removed from Unused Stages.
        '''</summary>
        Public ReadOnly Property AirwaysRemovedFromUnusedStages() As String
            Get
                Return ResourceManager.GetString("AirwaysRemovedFromUnusedStages", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways selected.
        '''</summary>
        Public ReadOnly Property Airwaysselected() As String
            Get
                Return ResourceManager.GetString("Airwaysselected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways stages not set.
        '''</summary>
        Public ReadOnly Property AirwayStagesNotSet() As String
            Get
                Return ResourceManager.GetString("AirwayStagesNotSet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways that can be optimised.
        '''</summary>
        Public ReadOnly Property AirwaysThatCanBeOptimised() As String
            Get
                Return ResourceManager.GetString("AirwaysThatCanBeOptimised", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway tracks with this attribute will be set to custom values of the same number.
        '''</summary>
        Public ReadOnly Property AirwaysTracksWithThisAttributeWillBeSetToCustomValuesOfTheSameNumber() As String
            Get
                Return ResourceManager.GetString("AirwaysTracksWithThisAttributeWillBeSetToCustomValuesOfTheSameNumber", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways use.
        '''</summary>
        Public ReadOnly Property AirwaysUse() As String
            Get
                Return ResourceManager.GetString("AirwaysUse", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways use the fan.
        '''</summary>
        Public ReadOnly Property AirwaysUseTheFan() As String
            Get
                Return ResourceManager.GetString("AirwaysUseTheFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways use the friction value.
        '''</summary>
        Public ReadOnly Property AirwaysUseTheFrictionValue() As String
            Get
                Return ResourceManager.GetString("AirwaysUseTheFrictionValue", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways use the shock value.
        '''</summary>
        Public ReadOnly Property AirwaysUseTheShockValue() As String
            Get
                Return ResourceManager.GetString("AirwaysUseTheShockValue", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways will be duplicated and made unique for this stage.
        '''</summary>
        Public ReadOnly Property AirwaysWillBeDuplicatedAndMadeUniqueForThisStage() As String
            Get
                Return ResourceManager.GetString("AirwaysWillBeDuplicatedAndMadeUniqueForThisStage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways with this attribute will be set to custom values of the same number. This cannot be readily undone.
        '''</summary>
        Public ReadOnly Property AirwaysWithThisAttributeWillBeSetToCustomValuesOfTheSameNumberThisCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("AirwaysWithThisAttributeWillBeSetToCustomValuesOfTheSameNumberThisCannotBeUndone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airways with this profile will be set to an irregular shape.
        '''</summary>
        Public ReadOnly Property AirwaysWithThisProfileWillBeSetToAnIrregularShape() As String
            Get
                Return ResourceManager.GetString("AirwaysWithThisProfileWillBeSetToAnIrregularShape", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway type.
        '''</summary>
        Public ReadOnly Property AirwayType() As String
            Get
                Return ResourceManager.GetString("AirwayType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Airway unique number.
        '''</summary>
        Public ReadOnly Property AirwayUniqueNumber() As String
            Get
                Return ResourceManager.GetString("AirwayUniqueNumber", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to airwayWB.
        '''</summary>
        Public ReadOnly Property airwayWB() As String
            Get
                Return ResourceManager.GetString("airwayWB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The width of this airway (in plan, from the roof dxf or surface topography; default &apos;square&apos; option only).
        '''</summary>
        Public ReadOnly Property AirwayWidthToolTip() As String
            Get
                Return ResourceManager.GetString("AirwayWidthToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to alarm.
        '''</summary>
        Public ReadOnly Property alarm() As String
            Get
                Return ResourceManager.GetString("alarm", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alarm Hi.
        '''</summary>
        Public ReadOnly Property AlarmHi() As String
            Get
                Return ResourceManager.GetString("AlarmHi", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alarm Lo.
        '''</summary>
        Public ReadOnly Property AlarmLo() As String
            Get
                Return ResourceManager.GetString("AlarmLo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alarm ON.
        '''</summary>
        Public ReadOnly Property AlarmOn() As String
            Get
                Return ResourceManager.GetString("AlarmOn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alarm Sound.
        '''</summary>
        Public ReadOnly Property AlarmSound() As String
            Get
                Return ResourceManager.GetString("AlarmSound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This setting determines whether an audible alarm sounds when Ventsim runs from scheduled tasks or the ventilation survey grader.
        '''</summary>
        Public ReadOnly Property AlarmSoundDescription() As String
            Get
                Return ResourceManager.GetString("AlarmSoundDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All.
        '''</summary>
        Public ReadOnly Property [ALL]() As String
            Get
                Return ResourceManager.GetString("ALL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All airway lengths are now fixed.
        '''</summary>
        Public ReadOnly Property AllAirwayLengthsAreNowFixed() As String
            Get
                Return ResourceManager.GetString("AllAirwayLengthsAreNowFixed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All airway lengths are now unfixed and re-calculated.
        '''</summary>
        Public ReadOnly Property AllAirwayLengthsAreNowUnfixedAndRecalculated() As String
            Get
                Return ResourceManager.GetString("AllAirwayLengthsAreNowUnfixedAndRecalculated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All of the airway nodes now have names.
        '''</summary>
        Public ReadOnly Property AllAirwayNodesNowHaveNames() As String
            Get
                Return ResourceManager.GetString("AllAirwayNodesNowHaveNames", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All airways.
        '''</summary>
        Public ReadOnly Property AllAirways() As String
            Get
                Return ResourceManager.GetString("AllAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All airways already have unfixed lengths.
        '''</summary>
        Public ReadOnly Property AllAirwaysAlreadyUnfixedLengths() As String
            Get
                Return ResourceManager.GetString("AllAirwaysAlreadyUnfixedLengths", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All airways are already fixed.
        '''</summary>
        Public ReadOnly Property AllAirwaysAreAlreadyFixed() As String
            Get
                Return ResourceManager.GetString("AllAirwaysAreAlreadyFixed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All airways connected.
        '''</summary>
        Public ReadOnly Property AllAirwaysConnected() As String
            Get
                Return ResourceManager.GetString("AllAirwaysConnected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All Airways in Spreadsheet Reselected.
        '''</summary>
        Public ReadOnly Property AllAirwaysInSpreadsheetReselected() As String
            Get
                Return ResourceManager.GetString("AllAirwaysInSpreadsheetReselected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All airways now have names.
        '''</summary>
        Public ReadOnly Property AllAirwaysNowHaveNames() As String
            Get
                Return ResourceManager.GetString("AllAirwaysNowHaveNames", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All Connected.
        '''</summary>
        Public ReadOnly Property AllConnected() As String
            Get
                Return ResourceManager.GetString("AllConnected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All connected airways selected.
        '''</summary>
        Public ReadOnly Property allconnectedairwaysselected() As String
            Get
                Return ResourceManager.GetString("allconnectedairwaysselected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All contamination is now below threshold setting levels.
        '''</summary>
        Public ReadOnly Property AllContaminationIsNowBelowThresholdSettingLevels() As String
            Get
                Return ResourceManager.GetString("AllContaminationIsNowBelowThresholdSettingLevels", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All Files.
        '''</summary>
        Public ReadOnly Property AllFiles() As String
            Get
                Return ResourceManager.GetString("AllFiles", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All levels.
        '''</summary>
        Public ReadOnly Property AllLevels() As String
            Get
                Return ResourceManager.GetString("AllLevels", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Allocating a smaller memory portion.
        '''</summary>
        Public ReadOnly Property AllocatingASmallerMemoryPortion() As String
            Get
                Return ResourceManager.GetString("AllocatingASmallerMemoryPortion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Allowable Error.
        '''</summary>
        Public ReadOnly Property AllowableError() As String
            Get
                Return ResourceManager.GetString("AllowableError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Specific applies when the fan pressure used for a new stage is sourced from the last fan setting of the immediately preceding stage. A Suitable operating point will be searched for on each iteration of the preceeding fan operating point system that satisfies the allowable error criterion. The default value is 0.1%; this global setting can be changed for specific stages by using an &apos;edit&apos; menu and selecting &apos;fan pressure allowable error&apos;.
        '''</summary>
        Public ReadOnly Property AllowableErrorDescription() As String
            Get
                Return ResourceManager.GetString("AllowableErrorDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Allow use of secondary curves.
        '''</summary>
        Public ReadOnly Property AllowMixedPressureCurveUse() As String
            Get
                Return ResourceManager.GetString("AllowMixedPressureCurveUse", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Allow replay.
        '''</summary>
        Public ReadOnly Property AllowReplay() As String
            Get
                Return ResourceManager.GetString("AllowReplay", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All primary layers.
        '''</summary>
        Public ReadOnly Property AllPrimaryLayers() As String
            Get
                Return ResourceManager.GetString("AllPrimaryLayers", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All quick views removed.
        '''</summary>
        Public ReadOnly Property AllQuickViewsRemoved() As String
            Get
                Return ResourceManager.GetString("AllQuickViewsRemoved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All refuge bays.
        '''</summary>
        Public ReadOnly Property AllRefugeBays() As String
            Get
                Return ResourceManager.GetString("AllRefugeBays", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All secondary layers.
        '''</summary>
        Public ReadOnly Property AllSecondaryLayers() As String
            Get
                Return ResourceManager.GetString("AllSecondaryLayers", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All selected airways are already unique to this stage number.
        '''</summary>
        Public ReadOnly Property AllSelectedAirwaysAreAlreadyUniqueToThisStageNumber() As String
            Get
                Return ResourceManager.GetString("AllSelectedAirwaysAreAlreadyUniqueToThisStageNumber", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All stages.
        '''</summary>
        Public ReadOnly Property AllStages() As String
            Get
                Return ResourceManager.GetString("AllStages", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to All surface exits.
        '''</summary>
        Public ReadOnly Property AllSurfaceExits() As String
            Get
                Return ResourceManager.GetString("AllSurfaceExits", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alternativel try installing the 64Bit Access Database Engine.
        '''</summary>
        Public ReadOnly Property AlternativelTryInstallThe64BitAccess() As String
            Get
                Return ResourceManager.GetString("AlternativelTryInstallThe64BitAccess", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alternatively deselect the &apos;model discretely&apos; option on the track.
        '''</summary>
        Public ReadOnly Property AlternativelyDeselectTheModelDiscretelyOptionOnTheTrack() As String
            Get
                Return ResourceManager.GetString("AlternativelyDeselectTheModelDiscretelyOptionOnTheTrack", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Alternatively filter the airways to remove very short airways.
        '''</summary>
        Public ReadOnly Property AlternativelyFilterTheAirwaysToRemoveVeryShortAirways() As String
            Get
                Return ResourceManager.GetString("AlternativelyFilterTheAirwaysToRemoveVeryShortAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Always Reset Network.
        '''</summary>
        Public ReadOnly Property AlwaysResetNetwork() As String
            Get
                Return ResourceManager.GetString("AlwaysResetNetwork", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to If enabled then the network characteristics will be reset between each pressure curve. Otherwise network characteristics will be carried through from one pressure curve to the next. Moving forward each pressure curve is solved sequentially, so turning this on can slow up the simulation considerably.
        '''</summary>
        Public ReadOnly Property AlwaysResetNetworkDescription() As String
            Get
                Return ResourceManager.GetString("AlwaysResetNetworkDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ammonia.
        '''</summary>
        Public ReadOnly Property Ammonia() As String
            Get
                Return ResourceManager.GetString("Ammonia", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to An activity track is adding diesel contaminant through both the heat and vehicle presets.
        '''</summary>
        Public ReadOnly Property AnActivityTrackIsAddingDieselContaminantThroughBothTheHeatAndVehiclePresets() As String
            Get
                Return ResourceManager.GetString("AnActivityTrackIsAddingDieselContaminantThroughBothTheHeatAndVehiclePresets", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Analysing DXF file.
        '''</summary>
        Public ReadOnly Property AnalysingDXFFile() As String
            Get
                Return ResourceManager.GetString("AnalysingDXFFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Analysing file.
        '''</summary>
        Public ReadOnly Property AnalysingFile() As String
            Get
                Return ResourceManager.GetString("AnalysingFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Analysing .STR file.
        '''</summary>
        Public ReadOnly Property AnalysingSTRFile() As String
            Get
                Return ResourceManager.GetString("AnalysingSTRFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to And limit the number of airways displaying text data by only displaying data on grid elements.
        '''</summary>
        Public ReadOnly Property AndLimitTheNumberOfAirwaysDisplayingTextDataByOnlyDisplayingData() As String
            Get
                Return ResourceManager.GetString("AndLimitTheNumberOfAirwaysDisplayingTextDataByOnlyDisplayingData", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to And message.
        '''</summary>
        Public ReadOnly Property AndMessage() As String
            Get
                Return ResourceManager.GetString("AndMessage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to An error occurred while running the filter.
        '''</summary>
        Public ReadOnly Property AnErrorOccurredWhileRunningTheFilter() As String
            Get
                Return ResourceManager.GetString("AnErrorOccurredWhileRunningTheFilter", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to An Error was encountered. Do you want to continue, despite the error?.
        '''</summary>
        Public ReadOnly Property AnErrorWasEncounteredDoYouWantToContinue() As String
            Get
                Return ResourceManager.GetString("AnErrorWasEncounteredDoYouWantToContinue", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to A new update.
        '''</summary>
        Public ReadOnly Property ANewUpdate() As String
            Get
                Return ResourceManager.GetString("ANewUpdate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ammonium Nitrate and Fuel Oil.
        '''</summary>
        Public ReadOnly Property ANFO() As String
            Get
                Return ResourceManager.GetString("ANFO", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Angled Lighting Angle.
        '''</summary>
        Public ReadOnly Property AngledLightingAngle() As String
            Get
                Return ResourceManager.GetString("AngledLightingAngle", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The direction from which the sunlight raytraces are coming.
        '''</summary>
        Public ReadOnly Property AngledLightingAngleDescription() As String
            Get
                Return ResourceManager.GetString("AngledLightingAngleDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Angled Lighting Brightness.
        '''</summary>
        Public ReadOnly Property AngledLightingBrightness() As String
            Get
                Return ResourceManager.GetString("AngledLightingBrightness", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The brightness of the angled shadows.
        '''</summary>
        Public ReadOnly Property AngledLightingBrightnessDescription() As String
            Get
                Dim obj As Object = ResourceManager.GetObject("AngledLightingBrightnessDescription", resourceCulture)
                Return CType(obj, String)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Animated_Fire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Animated_Fire", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Animated_Fire_Off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Animated_Fire_Off", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property AnimatedRefugeBay_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AnimatedRefugeBay_2024_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Annual Carbon Emissions In Tons.
        '''</summary>
        Public ReadOnly Property AnnualCarbonEmissionsInTons() As String
            Get
                Return ResourceManager.GetString("AnnualCarbonEmissionsInTons", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Annual Power Savings.
        '''</summary>
        Public ReadOnly Property AnnualPowerSavings() As String
            Get
                Return ResourceManager.GetString("AnnualPowerSavings", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Annual Thermal Flywheel.
        '''</summary>
        Public ReadOnly Property AnnualThermalFlywheel() As String
            Get
                Return ResourceManager.GetString("AnnualThermalFlywheel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Annual Thermal Flywheel Progress.
        '''</summary>
        Public ReadOnly Property AnnualThermalFlywheelProgress() As String
            Get
                Return ResourceManager.GetString("AnnualThermalFlywheelProgress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Anomolous pressures detected in network. From a previous simulation, Ventsim visual needs to reset your network if this message continues, please check your network for errors.
        '''</summary>
        Public ReadOnly Property AnomolousPressuresDetectedInNetworkFromPreviousSimulationVentsimVisualNeedsToResetYourNetworkIfThisMessageContinuesPleaseCheckYourNetworkForErrors() As String
            Get
                Return ResourceManager.GetString("AnomolousPressuresDetectedInNetworkFromPreviousSimulationVentsimVisualNeedsToResetY" &
                        "ourNetworkIfThisMessageContinuesPleaseCheckYourNetworkForErrors", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Anti-aliasing.
        '''</summary>
        Public ReadOnly Property AntiAliasing() As String
            Get
                Return ResourceManager.GetString("AntiAliasing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Anti-aliasing Capability.
        '''</summary>
        Public ReadOnly Property AntialiasingCapability() As String
            Get
                Return ResourceManager.GetString("AntialiasingCapability", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Anti-aliasing is the process of smoothing out 3D lines and borders of objects, to prevent jagged edges. Ventsim Visual will be limited by the capability of your particular graphics card. It is best to correctly install your graphics card software according to the manufacturer&apos;s instructions, and ensure you have the most recent device drivers installed for best performance. This setting can require more GPU power for real time performance during simulations.
        '''</summary>
        Public ReadOnly Property AntiAliasingDescription() As String
            Get
                Return ResourceManager.GetString("AntiAliasingDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Any.
        '''</summary>
        Public ReadOnly Property Any() As String
            Get
                Return ResourceManager.GetString("Any", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Any Fans Above Fan.
        '''</summary>
        Public ReadOnly Property AnyFansAboveFan() As String
            Get
                Return ResourceManager.GetString("AnyFansAboveFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Any subsequent changes will be locked to this stage until the stage is deleted..
        '''</summary>
        Public ReadOnly Property AnySubsequentChangesWillBeLockedToThisStageUntilThe() As String
            Get
                Return ResourceManager.GetString("AnySubsequentChangesWillBeLockedToThisStageUntilThe", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Anything.
        '''</summary>
        Public ReadOnly Property Anything() As String
            Get
                Return ResourceManager.GetString("Anything", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Applied attributes to.
        '''</summary>
        Public ReadOnly Property AppliedAttributesTo() As String
            Get
                Return ResourceManager.GetString("AppliedAttributesTo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Apply Attributes.
        '''</summary>
        Public ReadOnly Property ApplyAttributes() As String
            Get
                Return ResourceManager.GetString("ApplyAttributes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Apply changes to airways.
        '''</summary>
        Public ReadOnly Property ApplyChangesToAirways() As String
            Get
                Return ResourceManager.GetString("ApplyChangesToAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Apply Diffusion.
        '''</summary>
        Public ReadOnly Property ApplyDiffusion() As String
            Get
                Return ResourceManager.GetString("ApplyDiffusion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Determines whether diffusion will apply.
        '''</summary>
        Public ReadOnly Property ApplyDiffusionDescription() As String
            Get
                Return ResourceManager.GetString("ApplyDiffusionDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Apply Primary / Secondary to ALL fans.
        '''</summary>
        Public ReadOnly Property ApplyPrimarySecondaryToALLFans() As String
            Get
                Return ResourceManager.GetString("ApplyPrimarySecondaryToALLFans", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Apply to unique stage.
        '''</summary>
        Public ReadOnly Property ApplyToUniqueStage() As String
            Get
                Return ResourceManager.GetString("ApplyToUniqueStage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to April.
        '''</summary>
        Public ReadOnly Property April() As String
            Get
                Return ResourceManager.GetString("April", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Area.
        '''</summary>
        Public ReadOnly Property Area() As String
            Get
                Return ResourceManager.GetString("Area", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Area 1.
        '''</summary>
        Public ReadOnly Property Area1() As String
            Get
                Return ResourceManager.GetString("Area1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to A referenced DXF graphic object defining the 3D contour or surface must be loaded and visible.
        '''</summary>
        Public ReadOnly Property AReferencedDXFGraphicObjectDefiningThe3DContourOrSurfaceMustBeLoadedAndVisible() As String
            Get
                Return ResourceManager.GetString("AReferencedDXFGraphicObjectDefiningThe3DContourOrSurfaceMustBeLoadedAndVisible", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure.
        '''</summary>
        Public ReadOnly Property AreYouSure() As String
            Get
                Return ResourceManager.GetString("AreYouSure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure the Ventlog database that was previously found at.
        '''</summary>
        Public ReadOnly Property AreYouSureTheVentLogDatabaseThatWasPreviouslyFoundAt() As String
            Get
                Return ResourceManager.GetString("AreYouSureTheVentLogDatabaseThatWasPreviouslyFoundAt", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to cancel?.
        '''</summary>
        Public ReadOnly Property AreYouSureYouWantToCancel() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWantToCancel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to change the Rq tolerance? It can have a strong effect on the convergence of the matrix solver..
        '''</summary>
        Public ReadOnly Property AreYouSureYouWantToChangeTheRQToleranceItCanHaveAStrongEffectOnTheConvergenceOfTheMatrixSolver() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWantToChangeTheRQToleranceItCanHaveAStrongEffectOnTheConvergenceOfTheMa" &
                        "trixSolver", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to change the size of the airway.
        '''</summary>
        Public ReadOnly Property AreYouSureYouWantToChangeTheSizeOfTheAirway() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWantToChangeTheSizeOfTheAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to delete this record.
        '''</summary>
        Public ReadOnly Property AreYouSureYouWantToDeleteThisRecord() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWantToDeleteThisRecord", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure you want to remove currently used attributes.
        '''</summary>
        Public ReadOnly Property AreYouSureYouWantToRemoveCurrentlyUsedAttributes() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWantToRemoveCurrentlyUsedAttributes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure you wish to continue?.
        '''</summary>
        Public ReadOnly Property AreYouSureYouWishToContinue() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWishToContinue", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure you wish to disregard the records you have added so.
        '''</summary>
        Public ReadOnly Property AreYouSureYouWishToDisregardTheRecordsYouHaveAddedSo() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWishToDisregardTheRecordsYouHaveAddedSo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Are you sure you wish to proceed?.
        '''</summary>
        Public ReadOnly Property AreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Assign a dust source. Note this is independent of utilisation factor.
        '''</summary>
        Public ReadOnly Property AssignADustSourceNoteThisIsIndependentOfUtilisationFactor() As String
            Get
                Return ResourceManager.GetString("AssignADustSourceNoteThisIsIndependentOfUtilisationFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to assign controller.
        '''</summary>
        Public ReadOnly Property AssignController() As String
            Get
                Return ResourceManager.GetString("AssignController", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Assigned.
        '''</summary>
        Public ReadOnly Property assigned() As String
            Get
                Return ResourceManager.GetString("assigned", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Asynchronous update.
        '''</summary>
        Public ReadOnly Property asynchronousUpdate() As String
            Get
                Return ResourceManager.GetString("asynchronousUpdate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to By default, Ventsim uses asynchronous update to enable previous settings to be cancelled. This can be a problem when running very large numbers of stages, as the memory resources can run out, and also cause instability when programming materials take effect during a long simulation.
        '''</summary>
        Public ReadOnly Property asynchronousUpdateDescription() As String
            Get
                Return ResourceManager.GetString("asynchronousUpdateDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Atkinson.
        '''</summary>
        Public ReadOnly Property Atkinson() As String
            Get
                Return ResourceManager.GetString("Atkinson", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Atkinson friction factor.
        '''</summary>
        Public ReadOnly Property AtkinsonFrictionFactor() As String
            Get
                Return ResourceManager.GetString("AtkinsonFrictionFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to At least one or two airways must first be selected.
        '''</summary>
        Public ReadOnly Property AtLeastOneOrTwoAirwaysMustFirstBeSelected() As String
            Get
                Return ResourceManager.GetString("AtLeastOneOrTwoAirwaysMustFirstBeSelected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ********************************************************************************
        '''Temperature ! Conversion Constant a! Conversion Constant b! Viscosity
        '''
        '''  (oC) !       (Pa K^-1)    !               !      (Pa. s)
        '''********************************************************************************
        '''***DATA***
        '''+ 0.01     ! 0.36725197E-02 ! -0.23088811E-08
        '''  5        ! 0.36725197E-02 ! -0.23088811E-08
        '''  10       ! 0.36725197E-02 ! -0.23088811E-08
        '''  15       ! 0.36725197E-02 ! -0.23088811E-08
        '''  20       ! 0.36725197E-02 ! -0.23088811E-08
        '''  25       ! 0.36725197E-02 ! -0.23088811E-08
        '''**END
        ''' [rest of string was truncated]&quot;;.
        '''</summary>
        Public ReadOnly Property atmosDB() As String
            Get
                Return ResourceManager.GetString("atmosDB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Atmospheric.
        '''</summary>
        Public ReadOnly Property Atmospheric() As String
            Get
                Return ResourceManager.GetString("Atmospheric", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Atmos_pres_temp_vs_haurwitz_and_viscosity.wb.
        '''</summary>
        Public ReadOnly Property atmosWB() As String
            Get
                Return ResourceManager.GetString("atmosWB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Attributes.
        '''</summary>
        Public ReadOnly Property Attributes() As String
            Get
                Return ResourceManager.GetString("Attributes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Attributes cloned.
        '''</summary>
        Public ReadOnly Property AttributesCloned() As String
            Get
                Return ResourceManager.GetString("AttributesCloned", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to August.
        '''</summary>
        Public ReadOnly Property August() As String
            Get
                Return ResourceManager.GetString("August", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to When enabled Ventsim Visual will automatically archive the database each day at the specified time. Archived files will be saved in the &quot;archive&quot; subdirectory of your Ventsim Visual &quot;datafiles&quot; directory..
        '''</summary>
        Public ReadOnly Property AutoArchiveEnabled() As String
            Get
                Return ResourceManager.GetString("AutoArchiveEnabled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to When enabled Ventsim Visual will automatically archive the database each day at the specified time. Archived files will be saved in the &quot;archive&quot; subdirectory of your Ventsim Visual &quot;datafiles&quot; directory.
        '''</summary>
        Public ReadOnly Property AutoArchiveEnabledDescription() As String
            Get
                Return ResourceManager.GetString("AutoArchiveEnabledDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Auto Archive Time.
        '''</summary>
        Public ReadOnly Property AutoArchiveTime() As String
            Get
                Return ResourceManager.GetString("AutoArchiveTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The time (24 hour format) the auto archive will run daily.
        '''</summary>
        Public ReadOnly Property AutoArchiveTimeDescription() As String
            Get
                Return ResourceManager.GetString("AutoArchiveTimeDescription", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
