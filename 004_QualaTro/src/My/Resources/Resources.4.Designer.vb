Namespace My.Resources

    Public Partial Module Resources

        Public ReadOnly Property CanNotStart() As String
            Get
                Return ResourceManager.GetString("CanNotStart", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CannotUndoAnyMoreSteps() As String
            Get
                Return ResourceManager.GetString("CannotUndoAnyMoreSteps", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CannotUndoBeyondStageLockPoint() As String
            Get
                Return ResourceManager.GetString("CannotUndoBeyondStageLockPoint", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CanOnlyBeDoneOnAirwaysWithDateMinedSpecified() As String
            Get
                Return ResourceManager.GetString("CanOnlyBeDoneOnAirwaysWithDateMinedSpecified", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Carbon() As String
            Get
                Return ResourceManager.GetString("Carbon", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonDioxide() As String
            Get
                Return ResourceManager.GetString("CarbonDioxide", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonFans() As String
            Get
                Return ResourceManager.GetString("CarbonFans", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonHeatingCooling() As String
            Get
                Return ResourceManager.GetString("CarbonHeatingCooling", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonMonoxide() As String
            Get
                Return ResourceManager.GetString("CarbonMonoxide", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonParticulateConcentrationPerUnitOfAir() As String
            Get
                Return ResourceManager.GetString("CarbonParticulateConcentrationPerUnitOfAir", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonProduction() As String
            Get
                Return ResourceManager.GetString("CarbonProduction", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonProductionPerLength() As String
            Get
                Return ResourceManager.GetString("CarbonProductionPerLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonTotal() As String
            Get
                Return ResourceManager.GetString("CarbonTotal", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonTracker() As String
            Get
                Return ResourceManager.GetString("CarbonTracker", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonVehicles() As String
            Get
                Return ResourceManager.GetString("CarbonVehicles", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CarbonVehiclesPerLength() As String
            Get
                Return ResourceManager.GetString("CarbonVehiclesPerLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Cars() As String
            Get
                Return ResourceManager.GetString("Cars", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CAUTION() As String
            Get
                Return ResourceManager.GetString("CAUTION", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CavingAirBlast() As String
            Get
                Return ResourceManager.GetString("CavingAirBlast", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CavingBlastConnection() As String
            Get
                Return ResourceManager.GetString("CavingBlastConnection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CavingBlastConnectionTooltip() As String
            Get
                Return ResourceManager.GetString("CavingBlastConnectionTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CenterTheScreenOnTheRotationScalePointFirst() As String
            Get
                Return ResourceManager.GetString("CenterTheScreenOnTheRotationScalePointFirst", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Cfm() As String
            Get
                Return ResourceManager.GetString("Cfm", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CH4Added() As String
            Get
                Return ResourceManager.GetString("CH4Added", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CH4ConcentrationAboveMaximum() As String
            Get
                Return ResourceManager.GetString("CH4ConcentrationAboveMaximum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CH4ConcentrationBelowMinimum() As String
            Get
                Return ResourceManager.GetString("CH4ConcentrationBelowMinimum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CH4Emitted() As String
            Get
                Return ResourceManager.GetString("CH4Emitted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CH4Explosibility() As String
            Get
                Return ResourceManager.GetString("CH4Explosibility", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CH4Flared() As String
            Get
                Return ResourceManager.GetString("CH4Flared", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CH4Oxidized() As String
            Get
                Return ResourceManager.GetString("CH4Oxidized", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CH4Stored() As String
            Get
                Return ResourceManager.GetString("CH4Stored", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ChangedToNewWetnessFraction() As String
            Get
                Return ResourceManager.GetString("ChangedToNewWetnessFraction", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ChangingShockTypes() As String
            Get
                Return ResourceManager.GetString("ChangingShockTypes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CheckForModelConstructionAndConnectivityIssues() As String
            Get
                Return ResourceManager.GetString("CheckForModelConstructionAndConnectivityIssues", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CheckIfFansAreRunningAtAnOperartingPointAsCloseAsPracticable() As String
            Get
                Return ResourceManager.GetString("CheckIfFansAreRunningAtAnOperartingPointAsCloseAsPracticable", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ChineseLanguageNotSupportedInThisVersionPleaseContactAdminVentsimComForFurtherInformation() As String
            Get
                Return ResourceManager.GetString("ChineseLanguageNotSupportedInThisVersionPleaseContactAdminVentsimComForFurtherInform" &
                        "ation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ChooseAnOptionFirst() As String
            Get
                Return ResourceManager.GetString("ChooseAnOptionFirst", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ChooseColourPreset() As String
            Get
                Return ResourceManager.GetString("ChooseColourPreset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClassicVentsim() As String
            Get
                Return ResourceManager.GetString("ClassicVentsim", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property clearairwaysfromtracks() As String
            Get
                Return ResourceManager.GetString("clearairwaysfromtracks", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClearAllFanDataPoints() As String
            Get
                Return ResourceManager.GetString("ClearAllFanDataPoints", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClearPreviousPath() As String
            Get
                Return ResourceManager.GetString("ClearPreviousPath", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickAndEnterCoordinatesOrDragTheTextureToTheCorrect() As String
            Get
                Return ResourceManager.GetString("ClickAndEnterCoordinatesOrDragTheTextureToTheCorrect", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickOnAKnownPointToRotateFrom() As String
            Get
                Return ResourceManager.GetString("ClickOnAKnownPointToRotateFrom", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickOnAKnownPointToScaleFrom() As String
            Get
                Return ResourceManager.GetString("ClickOnAKnownPointToScaleFrom", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickOnTheGraphPictureToAddPoints() As String
            Get
                Return ResourceManager.GetString("ClickOnTheGraphPictureToAddPoints", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickOrDragTheReferenceToANewLocation() As String
            Get
                Return ResourceManager.GetString("ClickOrDragTheReferenceToANewLocation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickOrFenceAirwaySToApply() As String
            Get
                Return ResourceManager.GetString("ClickOrFenceAirwaySToApply", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickOrFenceRoomSToApply() As String
            Get
                Return ResourceManager.GetString("ClickOrFenceRoomSToApply", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickRETRYToAutomaticallyTryADifferentSimulationSetting() As String
            Get
                Return ResourceManager.GetString("ClickRETRYToAutomaticallyTryADifferentSimulationSetting", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickToLaunchGoafBuilder() As String
            Get
                Return ResourceManager.GetString("ClickToLaunchGoafBuilder", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickToView() As String
            Get
                Return ResourceManager.GetString("ClickToView", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickWindowForMoreInformation() As String
            Get
                Return ResourceManager.GetString("ClickWindowForMoreInformation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClickYESIfYouWouldLikeToSeeTheUpdateLog() As String
            Get
                Return ResourceManager.GetString("ClickYESIfYouWouldLikeToSeeTheUpdateLog", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClimbRate() As String
            Get
                Return ResourceManager.GetString("ClimbRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClimbRateDescription() As String
            Get
                Return ResourceManager.GetString("ClimbRateDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClipElevationDistance() As String
            Get
                Return ResourceManager.GetString("ClipElevationDistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClipElevationDistanceDescription() As String
            Get
                Return ResourceManager.GetString("ClipElevationDistanceDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClipElevationPlusMinus() As String
            Get
                Return ResourceManager.GetString("ClipElevationPlusMinus", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Clogging() As String
            Get
                Return ResourceManager.GetString("Clogging", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClonedAttributes() As String
            Get
                Return ResourceManager.GetString("ClonedAttributes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Close() As String
            Get
                Return ResourceManager.GetString("Close", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CLOSED() As String
            Get
                Return ResourceManager.GetString("CLOSED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClosedEnds() As String
            Get
                Return ResourceManager.GetString("ClosedEnds", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClosedOffAreasBlockedOrExcluded() As String
            Get
                Return ResourceManager.GetString("ClosedOffAreasBlockedOrExcluded", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClosedRegulator() As String
            Get
                Return ResourceManager.GetString("ClosedRegulator", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CloseEnd() As String
            Get
                Return ResourceManager.GetString("CloseEnd", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CloseEndToolTip() As String
            Get
                Return ResourceManager.GetString("CloseEndToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClosingTime() As String
            Get
                Return ResourceManager.GetString("ClosingTime", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClothingThermalResistance() As String
            Get
                Return ResourceManager.GetString("ClothingThermalResistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClothingThermalResistanceDescription() As String
            Get
                Return ResourceManager.GetString("ClothingThermalResistanceDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClothingVaporPermeationEfficiency() As String
            Get
                Return ResourceManager.GetString("ClothingVaporPermeationEfficiency", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ClothingVaporPermeationEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("ClothingVaporPermeationEfficiencyDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO() As String
            Get
                Return ResourceManager.GetString("CO", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO2eEmitted() As String
            Get
                Return ResourceManager.GetString("CO2eEmitted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO2Emitted() As String
            Get
                Return ResourceManager.GetString("CO2Emitted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO2ePricePerTonExceedance() As String
            Get
                Return ResourceManager.GetString("CO2ePricePerTonExceedance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO2ePricePerTonExceedanceDescription() As String
            Get
                Return ResourceManager.GetString("CO2ePricePerTonExceedanceDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO2EquivalentCostExBaseLine() As String
            Get
                Return ResourceManager.GetString("CO2EquivalentCostExBaseLine", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO2EquivalentMassFlow() As String
            Get
                Return ResourceManager.GetString("CO2EquivalentMassFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO2eToCH4Ratio() As String
            Get
                Return ResourceManager.GetString("CO2eToCH4Ratio", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CO2eToCH4RatioDescription() As String
            Get
                Return ResourceManager.GetString("CO2eToCH4RatioDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CoalAvgC() As String
            Get
                Return ResourceManager.GetString("CoalAvgC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CoalHighC() As String
            Get
                Return ResourceManager.GetString("CoalHighC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CoalLowC() As String
            Get
                Return ResourceManager.GetString("CoalLowC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property coDynamicAverage() As String
            Get
                Return ResourceManager.GetString("coDynamicAverage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property coDynamicMaximum() As String
            Get
                Return ResourceManager.GetString("coDynamicMaximum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CoefficientOfPerformance() As String
            Get
                Return ResourceManager.GetString("CoefficientOfPerformance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CollarTotalPressure() As String
            Get
                Return ResourceManager.GetString("CollarTotalPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CollarTP() As String
            Get
                Return ResourceManager.GetString("CollarTP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColorBy() As String
            Get
                Return ResourceManager.GetString("ColorBy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Colors() As String
            Get
                Return ResourceManager.GetString("Colors", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourByDistance() As String
            Get
                Return ResourceManager.GetString("ColourByDistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourByDistanceTooltip() As String
            Get
                Return ResourceManager.GetString("ColourByDistanceTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourByPreferredEscapeRoutes() As String
            Get
                Return ResourceManager.GetString("ColourByPreferredEscapeRoutes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourByPreferredEscapeRoutesTooltip() As String
            Get
                Return ResourceManager.GetString("ColourByPreferredEscapeRoutesTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourPallette() As String
            Get
                Return ResourceManager.GetString("ColourPallette", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Colours() As String
            Get
                Return ResourceManager.GetString("Colours", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourTextAirway() As String
            Get
                Return ResourceManager.GetString("ColourTextAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourTextAirwayDescription() As String
            Get
                Return ResourceManager.GetString("ColourTextAirwayDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourTextBackground() As String
            Get
                Return ResourceManager.GetString("ColourTextBackground", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourTextBackgroundDescription() As String
            Get
                Return ResourceManager.GetString("ColourTextBackgroundDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourTextData() As String
            Get
                Return ResourceManager.GetString("ColourTextData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourTextDataDescription() As String
            Get
                Return ResourceManager.GetString("ColourTextDataDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourTextNode() As String
            Get
                Return ResourceManager.GetString("ColourTextNode", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ColourTextNodeDescription() As String
            Get
                Return ResourceManager.GetString("ColourTextNodeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Combined() As String
            Get
                Return ResourceManager.GetString("Combined", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Combustables() As String
            Get
                Return ResourceManager.GetString("Combustables", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Combustibles() As String
            Get
                Return ResourceManager.GetString("Combustibles", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Comments() As String
            Get
                Return ResourceManager.GetString("Comments", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommentsLabel() As String
            Get
                Return ResourceManager.GetString("CommentsLabel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommonFactorsAffectingThermodynamicSimultionSuchAsRock() As String
            Get
                Return ResourceManager.GetString("CommonFactorsAffectingThermodynamicSimultionSuchAsRock", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Company() As String
            Get
                Return ResourceManager.GetString("Company", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Completed() As String
            Get
                Return ResourceManager.GetString("Completed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComponentsInherited() As String
            Get
                Return ResourceManager.GetString("ComponentsInherited", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Compressible() As String
            Get
                Return ResourceManager.GetString("Compressible", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CompressibleAirDensity() As String
            Get
                Return ResourceManager.GetString("CompressibleAirDensity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CompressibleAirDensityDescription() As String
            Get
                Return ResourceManager.GetString("CompressibleAirDensityDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CompressibleAirflows() As String
            Get
                Return ResourceManager.GetString("CompressibleAirflows", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CompressibleAirflowsAndNaturalVentilationAreNotSupportedInTheStandardVersionSwitchingToIncompressibleFlows() As String
            Get
                Return ResourceManager.GetString("CompressibleAirflowsAndNaturalVentilationAreNotSupportedInTheStandardVersionSwitchin" &
                        "gToIncompressibleFlows", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CompressibleAirflowsDescription() As String
            Get
                Return ResourceManager.GetString("CompressibleAirflowsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CompressibleFlows() As String
            Get
                Return ResourceManager.GetString("CompressibleFlows", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CompressibleFlowsShouldNormallyBeSetToTrueParticularly() As String
            Get
                Return ResourceManager.GetString("CompressibleFlowsShouldNormallyBeSetToTrueParticularly", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComputerMemory() As String
            Get
                Return ResourceManager.GetString("ComputerMemory", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComputerNetwork() As String
            Get
                Return ResourceManager.GetString("ComputerNetwork", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Concentration() As String
            Get
                Return ResourceManager.GetString("Concentration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConcentrationProfile() As String
            Get
                Return ResourceManager.GetString("ConcentrationProfile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Concrete() As String
            Get
                Return ResourceManager.GetString("Concrete", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConcreteOverlay() As String
            Get
                Return ResourceManager.GetString("ConcreteOverlay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CondensationInHeater() As String
            Get
                Return ResourceManager.GetString("CondensationInHeater", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConditionsOutside() As String
            Get
                Return ResourceManager.GetString("ConditionsOutside", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConditionsSubsurface() As String
            Get
                Return ResourceManager.GetString("ConditionsSubsurface", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Conductivity() As String
            Get
                Return ResourceManager.GetString("Conductivity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Confidence() As String
            Get
                Return ResourceManager.GetString("Confidence", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfidenceMaximumPerturbation() As String
            Get
                Return ResourceManager.GetString("ConfidenceMaximumPerturbation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfidenceMaximumPerturbationDescription() As String
            Get
                Return ResourceManager.GetString("ConfidenceMaximumPerturbationDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfidenceToolOnlyWorksWithGradientSolver() As String
            Get
                Return ResourceManager.GetString("ConfidenceToolOnlyWorksWithGradientSolver", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfidenceTrials() As String
            Get
                Return ResourceManager.GetString("ConfidenceTrials", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfidenceTrialsDescription() As String
            Get
                Return ResourceManager.GetString("ConfidenceTrialsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Configuration() As String
            Get
                Return ResourceManager.GetString("Configuration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfigurationOn() As String
            Get
                Return ResourceManager.GetString("ConfigurationOn", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfigurationTooltip() As String
            Get
                Return ResourceManager.GetString("ConfigurationTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfirmArchive() As String
            Get
                Return ResourceManager.GetString("ConfirmArchive", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfirmCancel() As String
            Get
                Return ResourceManager.GetString("ConfirmCancel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfirmDelete() As String
            Get
                Return ResourceManager.GetString("ConfirmDelete", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfirmReset() As String
            Get
                Return ResourceManager.GetString("ConfirmReset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConfirmStationMove() As String
            Get
                Return ResourceManager.GetString("ConfirmStationMove", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConflictingFixedFlow() As String
            Get
                Return ResourceManager.GetString("ConflictingFixedFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Connected() As String
            Get
                Return ResourceManager.GetString("Connected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConnectedSegmentsSameSizeselected() As String
            Get
                Return ResourceManager.GetString("ConnectedSegmentsSameSizeselected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConnectedSegmentsselected() As String
            Get
                Return ResourceManager.GetString("ConnectedSegmentsselected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConnectedtoMeshLoopselected() As String
            Get
                Return ResourceManager.GetString("ConnectedtoMeshLoopselected", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
