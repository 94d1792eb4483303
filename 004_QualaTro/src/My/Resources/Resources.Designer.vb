Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Partial Public Module Resources

        Public ReadOnly Property _Exit() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property _On() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property _Shared() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property _Static() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property _Stop() As System.Drawing.Bitmap
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ABackupFileWasFoundDoYouWantToLoadIt() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property About() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AbsoluteP() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AbsorbtivityAge() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AbsorbtivityAgeDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Accept() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Accuracy() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Achieved() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Activate() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ActivateRadonTooltip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Active() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ActiveWindowOnly() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ActiveWindowOnlyDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Activity() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ActivityTrackAddedToStage() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ActivityTrackPathError() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ActivityTracks() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ActivityTRacksCanNotShareTheSameName() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ActivityTracksDetectedInStageDoYouWantToExtendTheActivityTracksToThisStageAsWell() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddAFlowRequirementForThisPresetThatWillBeCheckedDuringDieselSimulation() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddController() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddDevice() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddDeviceController() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Added() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddedPressureFromFansFixesAndPistonEffects() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddFanController() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Addition() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdditionalAirTypesAreNotPermitted() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdditionalLayersAreNotPermitted() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddNewFanIdentifier() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddOrEdit() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddRegulatorController() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AddVentlogData() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdjDensPresetK() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdjDensPresetKDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdjDensPresetR() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdjDensPresetRDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property adjusted() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Adjusters() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdjustToLocalDensity() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdjustToLocalDensityToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdvanceRate() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AdvanceRate_ProductionTypeTooltip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AFanMayBeRestrictedFromConverging() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AFixedFlowIsProvidingPressureNoResistanceCanBeSet() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AFixedFlowOrPressureMustFirstBeSet() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AFixedFlowOrPressureMustFirstBeSetAndSimulated() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AfterSortingTheNumberOfProfilesIsStillGreater() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property againstAirflow() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Age() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Age_OptionsTooltip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Age1() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AgeInput() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AgeOption() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Air() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirBlastHasDissipatedIn() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirChanges() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property airChangesPerHour() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirCoolingPower() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Airflow() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowConfidence() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowConfidenceAnalysis() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowConfidenceDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowData() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowQuantity() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowREV() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowVelocity() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowVolume() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirflowVsSelectedAirwaySize() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSimulation() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSimulationErrorOnStageChange() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSimulationFailed() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSimulationInProgress() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Airsimulationinterrupted() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSimulationPass() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSimulationSolverRunning() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSimulationSuccessful() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSimulationSuccessfulWithWarnings() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirSurplus() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirTemperature_Dry() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirTemperature_Wet() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirToAirExchanger() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirToAirExchangerPairs() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirToAirExchangerPairsToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirToAirHeaterTolerance() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirToAirHeaterToleranceDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirType() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirTypeDefault() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirTypeDefaultDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirTypeToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Airway() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAdjustToLocalDensityToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAge() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAgeDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAlreadyOptimised() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAreaToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAutoRegulatorAreaOpeningToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAutoRegulatorPercentageOpeningToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAutoRegulatorTargetFlowToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAutoRegulatorToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAverage() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAverageDensity() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAverageFlow() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayAverageVelocity() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Airwaychanged() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayChangesWereRetainedForThisStageOnly() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property airwayDB() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayDefaults() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayDrawingGuideColour() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayDrawingGuideColourDescription() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayEnds() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayFound() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayFrictionFactorToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayHeightToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayIndex() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayJoins() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayLinearSurveyToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayMassDryAirFlow() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayMayBeHiddenDoYouWantToShowAllAirways() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayMustHaveSizableDimensionsNotAFixedArea() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayName() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayNameNotFound() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayNameToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayNotFound() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayNumber() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayOptimised() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayOrificeAreaToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayParameters() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayPQLengthToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayPQPressureToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayPQQuantityToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayPresetFrictionFactorToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayPresetShockFactorToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayRegulatorOpeningToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayRegulatorToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayResistancesPerLengthShouldBeConsistentWithSimilar() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayResistanceToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayResistanceTypeToolTip() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Airways() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwaysAddedTo() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwaysAffected() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property AirwayScaleDescription() As String
            Get
                Return Nothing
            End Get
        End Property

    End Module
End Namespace
