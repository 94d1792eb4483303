Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property InjectionProfileHigh() As String
            Get
                Return ResourceManager.GetString("InjectionProfileHigh", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InjectionProfileLow() As String
            Get
                Return ResourceManager.GetString("InjectionProfileLow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InjectionRate() As String
            Get
                Return ResourceManager.GetString("InjectionRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InjectionRateTooltip() As String
            Get
                Return ResourceManager.GetString("InjectionRateTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InletAirflow() As String
            Get
                Return ResourceManager.GetString("InletAirflow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InletFlowFanPowerLength() As String
            Get
                Return ResourceManager.GetString("InletFlowFanPowerLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InletOutlet() As String
            Get
                Return ResourceManager.GetString("InletOutlet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Inputs() As String
            Get
                Return ResourceManager.GetString("Inputs", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InRelativeYearsEg3448() As String
            Get
                Return ResourceManager.GetString("InRelativeYearsEg3448", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstallationError() As String
            Get
                Return ResourceManager.GetString("InstallationError", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstalledR() As String
            Get
                Return ResourceManager.GetString("InstalledR", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Installer() As String
            Get
                Return ResourceManager.GetString("Installer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstallLanguage() As String
            Get
                Return ResourceManager.GetString("InstallLanguage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InsufficientMemory() As String
            Get
                Return ResourceManager.GetString("InsufficientMemory", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InsulationThermalConductivity() As String
            Get
                Return ResourceManager.GetString("InsulationThermalConductivity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InsulationThickness() As String
            Get
                Return ResourceManager.GetString("InsulationThickness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Intakes() As String
            Get
                Return ResourceManager.GetString("Intakes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InternalShaftDesign() As String
            Get
                Return ResourceManager.GetString("InternalShaftDesign", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InUse() As String
            Get
                Return ResourceManager.GetString("InUse", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidAgeEntered() As String
            Get
                Return ResourceManager.GetString("InvalidAgeEntered", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidAirDensity() As String
            Get
                Return ResourceManager.GetString("InvalidAirDensity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidAirwayShape() As String
            Get
                Return ResourceManager.GetString("InvalidAirwayShape", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidDataSource() As String
            Get
                Return ResourceManager.GetString("InvalidDataSource", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidFanCurve() As String
            Get
                Return ResourceManager.GetString("InvalidFanCurve", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidFanCurveMessage() As String
            Get
                Return ResourceManager.GetString("InvalidFanCurveMessage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidFanPoints() As String
            Get
                Return ResourceManager.GetString("InvalidFanPoints", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidNumber() As String
            Get
                Return ResourceManager.GetString("InvalidNumber", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidPreset() As String
            Get
                Return ResourceManager.GetString("InvalidPreset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Invalidpresettunnel() As String
            Get
                Return ResourceManager.GetString("Invalidpresettunnel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidRampSettings() As String
            Get
                Return ResourceManager.GetString("InvalidRampSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidRoomShape() As String
            Get
                Return ResourceManager.GetString("InvalidRoomShape", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidSurfaceConnection() As String
            Get
                Return ResourceManager.GetString("InvalidSurfaceConnection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidSurfaceTemperaturesWetbulbHasBeenReducedToDrybulb() As String
            Get
                Return ResourceManager.GetString("InvalidSurfaceTemperaturesWetbulbHasBeenReducedToDrybulb", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidTimeEntry() As String
            Get
                Return ResourceManager.GetString("InvalidTimeEntry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvalidVRTEntered() As String
            Get
                Return ResourceManager.GetString("InvalidVRTEntered", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvertSelection() As String
            Get
                Return ResourceManager.GetString("InvertSelection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InvertZoom() As String
            Get
                Return ResourceManager.GetString("InvertZoom", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IsAvailableOnTheWebSite() As String
            Get
                Return ResourceManager.GetString("IsAvailableOnTheWebSite", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Isometric() As String
            Get
                Return ResourceManager.GetString("Isometric", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IsUpToDate() As String
            Get
                Return ResourceManager.GetString("IsUpToDate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Items() As String
            Get
                Return ResourceManager.GetString("Items", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ItemsAreLimitedTo100DifferentTypesFurtherEntriesWillBeIgnored() As String
            Get
                Return ResourceManager.GetString("ItemsAreLimitedTo100DifferentTypesFurtherEntriesWillBeIgnored", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ItemsRemoved() As String
            Get
                Return ResourceManager.GetString("ItemsRemoved", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Iterations() As String
            Get
                Return ResourceManager.GetString("Iterations", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IterationsDescription() As String
            Get
                Return ResourceManager.GetString("IterationsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ItIsRecommendedThatTheDynamicSimulationTimeInterval() As String
            Get
                Return ResourceManager.GetString("ItIsRecommendedThatTheDynamicSimulationTimeInterval", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ItIsRecommendedThatYouSaveThisFileToAnotherDirectory() As String
            Get
                Return ResourceManager.GetString("ItIsRecommendedThatYouSaveThisFileToAnotherDirectory", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property January() As String
            Get
                Return ResourceManager.GetString("January", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property JetFan() As String
            Get
                Return ResourceManager.GetString("JetFan", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property JetFanInstallationFactor() As String
            Get
                Return ResourceManager.GetString("JetFanInstallationFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property JetFanInstallationFactorTooltip() As String
            Get
                Return ResourceManager.GetString("JetFanInstallationFactorTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property JetFans() As String
            Get
                Return ResourceManager.GetString("JetFans", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property JetFanThrust() As String
            Get
                Return ResourceManager.GetString("JetFanThrust", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property July() As String
            Get
                Return ResourceManager.GetString("July", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property June() As String
            Get
                Return ResourceManager.GetString("June", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Kata() As String
            Get
                Return ResourceManager.GetString("Kata", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property KataCoolingPower() As String
            Get
                Return ResourceManager.GetString("KataCoolingPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LabelTextToFront() As String
            Get
                Return ResourceManager.GetString("LabelTextToFront", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LabelTextToFrontDescription() As String
            Get
                Return ResourceManager.GetString("LabelTextToFrontDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Language() As String
            Get
                Return ResourceManager.GetString("Language", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LapseRate() As String
            Get
                Return ResourceManager.GetString("LapseRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LastSaved() As String
            Get
                Return ResourceManager.GetString("LastSaved", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatentHeat() As String
            Get
                Return ResourceManager.GetString("LatentHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatentHeatFromHeatSources() As String
            Get
                Return ResourceManager.GetString("LatentHeatFromHeatSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatentHeatFromHeatSourcesPerUnitLength() As String
            Get
                Return ResourceManager.GetString("LatentHeatFromHeatSourcesPerUnitLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatentHeatGoal() As String
            Get
                Return ResourceManager.GetString("LatentHeatGoal", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatentHeatSources() As String
            Get
                Return ResourceManager.GetString("LatentHeatSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatentSources() As String
            Get
                Return ResourceManager.GetString("LatentSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatestEntryDate() As String
            Get
                Return ResourceManager.GetString("LatestEntryDate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatestEntryDateAndTime() As String
            Get
                Return ResourceManager.GetString("LatestEntryDateAndTime", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LatestEntryTime() As String
            Get
                Return ResourceManager.GetString("LatestEntryTime", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Launch() As String
            Get
                Return ResourceManager.GetString("Launch", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LaunchingMeasuringTool() As String
            Get
                Return ResourceManager.GetString("LaunchingMeasuringTool", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LaunchVideo() As String
            Get
                Return ResourceManager.GetString("LaunchVideo", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LaunchVideoDescription() As String
            Get
                Return ResourceManager.GetString("LaunchVideoDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LavenderResistance_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LavenderResistance_2024_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property Layers() As String
            Get
                Return ResourceManager.GetString("Layers", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LCVs() As String
            Get
                Return ResourceManager.GetString("LCVs", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Leakage() As String
            Get
                Return ResourceManager.GetString("Leakage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LeakagePorosity() As String
            Get
                Return ResourceManager.GetString("LeakagePorosity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LeaveZeroForDefault() As String
            Get
                Return ResourceManager.GetString("LeaveZeroForDefault", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Length() As String
            Get
                Return ResourceManager.GetString("Length", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LengthAirways() As String
            Get
                Return ResourceManager.GetString("LengthAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LengthBeeline() As String
            Get
                Return ResourceManager.GetString("LengthBeeline", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LengthFixed() As String
            Get
                Return ResourceManager.GetString("LengthFixed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LengthL() As String
            Get
                Return ResourceManager.GetString("LengthL", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LengthPerMonth() As String
            Get
                Return ResourceManager.GetString("LengthPerMonth", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Lengths() As String
            Get
                Return ResourceManager.GetString("Lengths", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LengthSegments() As String
            Get
                Return ResourceManager.GetString("LengthSegments", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LevelName() As String
            Get
                Return ResourceManager.GetString("LevelName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LevelRange() As String
            Get
                Return ResourceManager.GetString("LevelRange", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LevelRangeDescription() As String
            Get
                Return ResourceManager.GetString("LevelRangeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Lic() As String
            Get
                Return ResourceManager.GetString("Lic", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicenceValidUntil() As String
            Get
                Return ResourceManager.GetString("LicenceValidUntil", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property License() As String
            Get
                Return ResourceManager.GetString("License", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicenseEnd() As String
            Get
                Return ResourceManager.GetString("LicenseEnd", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicenseRemainingDays() As String
            Get
                Return ResourceManager.GetString("LicenseRemainingDays", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicenseSettings() As String
            Get
                Return ResourceManager.GetString("LicenseSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicenseStart() As String
            Get
                Return ResourceManager.GetString("LicenseStart", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicenseType() As String
            Get
                Return ResourceManager.GetString("LicenseType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicenseVersion() As String
            Get
                Return ResourceManager.GetString("LicenseVersion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicenseWarning() As String
            Get
                Return ResourceManager.GetString("LicenseWarning", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LicensingRegistration() As String
            Get
                Return ResourceManager.GetString("LicensingRegistration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LifeOfSystem() As String
            Get
                Return ResourceManager.GetString("LifeOfSystem", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LifeOfSystemDescription() As String
            Get
                Return ResourceManager.GetString("LifeOfSystemDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LifetimeCostOfSelectedAirwaysAirflowMining() As String
            Get
                Return ResourceManager.GetString("LifetimeCostOfSelectedAirwaysAirflowMining", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LifetimeNetworkCostAirflowMining() As String
            Get
                Return ResourceManager.GetString("LifetimeNetworkCostAirflowMining", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Light() As String
            Get
                Return ResourceManager.GetString("Light", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LighterBlue() As String
            Get
                Return ResourceManager.GetString("LighterBlue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataAction1_ThisFunctionSearchesAllAirwaysAndLimitsTextByOnlyDisplayingData() As String
            Get
                Return ResourceManager.GetString("LimitDataAction1_ThisFunctionSearchesAllAirwaysAndLimitsTextByOnlyDisplayingData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataAction2_OnOneAirwayBetweenJunctionsItWillOverwriteAnyExistingSHOWDATAOptions() As String
            Get
                Return ResourceManager.GetString("LimitDataAction2_OnOneAirwayBetweenJunctionsItWillOverwriteAnyExistingSHOWDATAOptions", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataAction3_SetOnExistingAirways() As String
            Get
                Return ResourceManager.GetString("LimitDataAction3_SetOnExistingAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataDisplay() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataDisplay1_NoAirwaysHaveLimitedTextDisplaySetThereforeAllDataWillBeHidden() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay1_NoAirwaysHaveLimitedTextDisplaySetThereforeAllDataWillBeHidden", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataDisplay2_UseTheEDITToolButtonToSelectALWAYSSHOWDATAOr() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay2_UseTheEDITToolButtonToSelectALWAYSSHOWDATAOr", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataDisplay3_UseTheTOOLSAIRWAYSLIMITTEXTFunctionToAutomatically() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay3_UseTheTOOLSAIRWAYSLIMITTEXTFunctionToAutomatically", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataDisplay4_SearchAllOrSelectedAirwaysForOpportunitiesToLimitData() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay4_SearchAllOrSelectedAirwaysForOpportunitiesToLimitData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDataDisplay5_DisplayToOneAirwayBetweenJunctions() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay5_DisplayToOneAirwayBetweenJunctions", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitDisplayData() As String
            Get
                Return ResourceManager.GetString("LimitDisplayData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitingWetBulbTemperature() As String
            Get
                Return ResourceManager.GetString("LimitingWetBulbTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitingWetBulbTemperatureDescription() As String
            Get
                Return ResourceManager.GetString("LimitingWetBulbTemperatureDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitLowerO2() As String
            Get
                Return ResourceManager.GetString("LimitLowerO2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitLowerO2Description() As String
            Get
                Return ResourceManager.GetString("LimitLowerO2Description", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitUpperO2() As String
            Get
                Return ResourceManager.GetString("LimitUpperO2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LimitUpperO2Description() As String
            Get
                Return ResourceManager.GetString("LimitUpperO2Description", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Linear() As String
            Get
                Return ResourceManager.GetString("Linear", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Linear_DieselEngineTooltip() As String
            Get
                Return ResourceManager.GetString("Linear_DieselEngineTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Linear_HeatLatentTooltip() As String
            Get
                Return ResourceManager.GetString("Linear_HeatLatentTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Linear_HeatSensibleTooltip() As String
            Get
                Return ResourceManager.GetString("Linear_HeatSensibleTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Linear_MoistureTooltip() As String
            Get
                Return ResourceManager.GetString("Linear_MoistureTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Linear_OxidisationTooltip() As String
            Get
                Return ResourceManager.GetString("Linear_OxidisationTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Linear1000() As String
            Get
                Return ResourceManager.GetString("Linear1000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearBurn() As String
            Get
                Return ResourceManager.GetString("LinearBurn", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearDecay() As String
            Get
                Return ResourceManager.GetString("LinearDecay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearDiesel() As String
            Get
                Return ResourceManager.GetString("LinearDiesel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearDieselPower() As String
            Get
                Return ResourceManager.GetString("LinearDieselPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearEmission() As String
            Get
                Return ResourceManager.GetString("LinearEmission", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearEmissionTooltip() As String
            Get
                Return ResourceManager.GetString("LinearEmissionTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearHeat() As String
            Get
                Return ResourceManager.GetString("LinearHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearLatent() As String
            Get
                Return ResourceManager.GetString("LinearLatent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearLatentHeat() As String
            Get
                Return ResourceManager.GetString("LinearLatentHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearMoisture() As String
            Get
                Return ResourceManager.GetString("LinearMoisture", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearSensibleHeat() As String
            Get
                Return ResourceManager.GetString("LinearSensibleHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearSHeatSources() As String
            Get
                Return ResourceManager.GetString("LinearSHeatSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearSource() As String
            Get
                Return ResourceManager.GetString("LinearSource", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinearSurvey() As String
            Get
                Return ResourceManager.GetString("LinearSurvey", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Linked() As String
            Get
                Return ResourceManager.GetString("Linked", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinkedFile() As String
            Get
                Return ResourceManager.GetString("LinkedFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinkEstablishedTo() As String
            Get
                Return ResourceManager.GetString("LinkEstablishedTo", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinkFailed() As String
            Get
                Return ResourceManager.GetString("LinkFailed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LinkToWebinars() As String
            Get
                Return ResourceManager.GetString("LinkToWebinars", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Litres() As String
            Get
                Return ResourceManager.GetString("Litres", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property LitresSec() As String
            Get
                Return ResourceManager.GetString("LitresSec", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
