Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoBackup() As String
            Get
                Return ResourceManager.GetString("AutoBackup", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoBackupDescription() As String
            Get
                Return ResourceManager.GetString("AutoBackupDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoBackupRedundancyCount() As String
            Get
                Return ResourceManager.GetString("AutoBackupRedundancyCount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoBackupRedundancyCountDescription() As String
            Get
                Return ResourceManager.GetString("AutoBackupRedundancyCountDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoBackupTime() As String
            Get
                Return ResourceManager.GetString("AutoBackupTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoBackupTimeDescription() As String
            Get
                Return ResourceManager.GetString("AutoBackupTimeDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoClose() As String
            Get
                Return ResourceManager.GetString("AutoClose", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoCloseTooltip() As String
            Get
                Return ResourceManager.GetString("AutoCloseTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Autocompression() As String
            Get
                Return ResourceManager.GetString("Autocompression", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property autoExclude() As String
            Get
                Return ResourceManager.GetString("autoExclude", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property autoExcludeDescription() As String
            Get
                Return ResourceManager.GetString("autoExcludeDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoFrictionFactorWarning() As String
            Get
                Return ResourceManager.GetString("AutoFrictionFactorWarning", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoGrid() As String
            Get
                Return ResourceManager.GetString("AutoGrid", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoGridDescription() As String
            Get
                Return ResourceManager.GetString("AutoGridDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoLicense() As String
            Get
                Return ResourceManager.GetString("AutoLicense", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoLicenseDescription() As String
            Get
                Return ResourceManager.GetString("AutoLicenseDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutomaticSensorMonitoringDisabled() As String
            Get
                Return ResourceManager.GetString("AutomaticSensorMonitoringDisabled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutomaticSensorMonitoringEnabled() As String
            Get
                Return ResourceManager.GetString("AutomaticSensorMonitoringEnabled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutomaticVolumeEntryAdded() As String
            Get
                Return ResourceManager.GetString("AutomaticVolumeEntryAdded", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Autoname() As String
            Get
                Return ResourceManager.GetString("Autoname", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoNameAirways() As String
            Get
                Return ResourceManager.GetString("AutoNameAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoNameNodes() As String
            Get
                Return ResourceManager.GetString("AutoNameNodes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property AutoOrifice_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutoOrifice_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property autoRegCalcFailed() As String
            Get
                Return ResourceManager.GetString("autoRegCalcFailed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegFlowNotMet() As String
            Get
                Return ResourceManager.GetString("AutoRegFlowNotMet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegNotSupportedInSequential() As String
            Get
                Return ResourceManager.GetString("AutoRegNotSupportedInSequential", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegulator() As String
            Get
                Return ResourceManager.GetString("AutoRegulator", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property AutoRegulator_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AutoRegulator_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegulatorFlowRateAccuracy() As String
            Get
                Return ResourceManager.GetString("AutoRegulatorFlowRateAccuracy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegulatorFlowRateAccuracyDescription() As String
            Get
                Return ResourceManager.GetString("AutoRegulatorFlowRateAccuracyDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegulatorFlowRateMinimumAbsoluteTolerance() As String
            Get
                Return ResourceManager.GetString("AutoRegulatorFlowRateMinimumAbsoluteTolerance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegulatorFlowRateMinimumAbsoluteToleranceDescription() As String
            Get
                Return ResourceManager.GetString("AutoRegulatorFlowRateMinimumAbsoluteToleranceDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegulatorLegend() As String
            Get
                Return ResourceManager.GetString("AutoRegulatorLegend", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Autoregulators() As String
            Get
                Return ResourceManager.GetString("Autoregulators", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegulatorsAndFixFlowsReplaced() As String
            Get
                Return ResourceManager.GetString("AutoRegulatorsAndFixFlowsReplaced", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoRegulatorType() As String
            Get
                Return ResourceManager.GetString("AutoRegulatorType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoResistanceWarning() As String
            Get
                Return ResourceManager.GetString("AutoResistanceWarning", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoSaveFolderSize() As String
            Get
                Return ResourceManager.GetString("AutoSaveFolderSize", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutosimDisabledCannotEdit() As String
            Get
                Return ResourceManager.GetString("AutosimDisabledCannotEdit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoSimulation() As String
            Get
                Return ResourceManager.GetString("AutoSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoSimulationDescription() As String
            Get
                Return ResourceManager.GetString("AutoSimulationDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoTEXT() As String
            Get
                Return ResourceManager.GetString("AutoTEXT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoUpdateOff() As String
            Get
                Return ResourceManager.GetString("AutoUpdateOff", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoUpdateOn() As String
            Get
                Return ResourceManager.GetString("AutoUpdateOn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoVariance() As String
            Get
                Return ResourceManager.GetString("AutoVariance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AutoVarianceDescription() As String
            Get
                Return ResourceManager.GetString("AutoVarianceDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Available() As String
            Get
                Return ResourceManager.GetString("Available", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AVentLogDatabaseLocationIsRequired() As String
            Get
                Return ResourceManager.GetString("AVentLogDatabaseLocationIsRequired", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Average() As String
            Get
                Return ResourceManager.GetString("Average", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AverageAirFlow() As String
            Get
                Return ResourceManager.GetString("AverageAirFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AverageAirFlowVelocity() As String
            Get
                Return ResourceManager.GetString("AverageAirFlowVelocity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AverageByFlow() As String
            Get
                Return ResourceManager.GetString("AverageByFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AverageByFlowAndLength() As String
            Get
                Return ResourceManager.GetString("AverageByFlowAndLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AverageByLength() As String
            Get
                Return ResourceManager.GetString("AverageByLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AverageMassFlow() As String
            Get
                Return ResourceManager.GetString("AverageMassFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property AxialFan() As String
            Get
                Return ResourceManager.GetString("AxialFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property axialJetFanNeedsArea() As String
            Get
                Return ResourceManager.GetString("axialJetFanNeedsArea", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackFaceCulling() As String
            Get
                Return ResourceManager.GetString("BackFaceCulling", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackFaceCullingDescription() As String
            Get
                Return ResourceManager.GetString("BackFaceCullingDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Backfill() As String
            Get
                Return ResourceManager.GetString("Backfill", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackfillToolTip() As String
            Get
                Return ResourceManager.GetString("BackfillToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Background() As String
            Get
                Return ResourceManager.GetString("Background", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackgroundColourBottom() As String
            Get
                Return ResourceManager.GetString("BackgroundColourBottom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackgroundColourBottomDescription() As String
            Get
                Return ResourceManager.GetString("BackgroundColourBottomDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackgroundColourTop() As String
            Get
                Return ResourceManager.GetString("BackgroundColourTop", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackgroundColourTopDescription() As String
            Get
                Return ResourceManager.GetString("BackgroundColourTopDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackgroundPictureTinting() As String
            Get
                Return ResourceManager.GetString("BackgroundPictureTinting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackgroundPictureTintingDescription() As String
            Get
                Return ResourceManager.GetString("BackgroundPictureTintingDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackgroundPictureType() As String
            Get
                Return ResourceManager.GetString("BackgroundPictureType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackgroundPictureTypeDescription() As String
            Get
                Return ResourceManager.GetString("BackgroundPictureTypeDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BackupPathLabel() As String
            Get
                Return ResourceManager.GetString("BackupPathLabel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Backups() As String
            Get
                Return ResourceManager.GetString("Backups", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BarometricP() As String
            Get
                Return ResourceManager.GetString("BarometricP", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BarometricPressure() As String
            Get
                Return ResourceManager.GetString("BarometricPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BaselineCO2eEmissions() As String
            Get
                Return ResourceManager.GetString("BaselineCO2eEmissions", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BaselineCO2eEmissionsDescription() As String
            Get
                Return ResourceManager.GetString("BaselineCO2eEmissionsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BatteryChargingEfficiency() As String
            Get
                Return ResourceManager.GetString("BatteryChargingEfficiency", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BatteryChargingEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("BatteryChargingEfficiencyDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property BBH_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBH_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property BellWhite_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BellWhite_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BendsDuct() As String
            Get
                Return ResourceManager.GetString("BendsDuct", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Beta() As String
            Get
                Return ResourceManager.GetString("Beta", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Bind() As String
            Get
                Return ResourceManager.GetString("Bind", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BindingsOfAirwaysAnd() As String
            Get
                Return ResourceManager.GetString("BindingsOfAirwaysAnd", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BindingsOfNearbyNodesAnd() As String
            Get
                Return ResourceManager.GetString("BindingsOfNearbyNodesAnd", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BindJunctions() As String
            Get
                Return ResourceManager.GetString("BindJunctions", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BindNodeEnds() As String
            Get
                Return ResourceManager.GetString("BindNodeEnds", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Bit64() As String
            Get
                Return ResourceManager.GetString("Bit64", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BitVentsimVisualNotFound() As String
            Get
                Return ResourceManager.GetString("BitVentsimVisualNotFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BladeAngle() As String
            Get
                Return ResourceManager.GetString("BladeAngle", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BladeAngle1() As String
            Get
                Return ResourceManager.GetString("BladeAngle1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BladeRotor() As String
            Get
                Return ResourceManager.GetString("BladeRotor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BlastOverpressure() As String
            Get
                Return ResourceManager.GetString("BlastOverpressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BlastOverpressureHasFullyDissipatedIn() As String
            Get
                Return ResourceManager.GetString("BlastOverpressureHasFullyDissipatedIn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BlastPressurePeak() As String
            Get
                Return ResourceManager.GetString("BlastPressurePeak", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BlastPressureSustained() As String
            Get
                Return ResourceManager.GetString("BlastPressureSustained", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BlastSimulationFailed() As String
            Get
                Return ResourceManager.GetString("BlastSimulationFailed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BlastVelocityPeak() As String
            Get
                Return ResourceManager.GetString("BlastVelocityPeak", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BlastVelocityPressure() As String
            Get
                Return ResourceManager.GetString("BlastVelocityPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Blocked() As String
            Get
                Return ResourceManager.GetString("Blocked", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BlockZeroResistanceLeakagesQuestion() As String
            Get
                Return ResourceManager.GetString("BlockZeroResistanceLeakagesQuestion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Book_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Book_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Boost() As String
            Get
                Return ResourceManager.GetString("Boost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BoostSP() As String
            Get
                Return ResourceManager.GetString("BoostSP", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BoxedTextSizeFactor() As String
            Get
                Return ResourceManager.GetString("BoxedTextSizeFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Brightness() As String
            Get
                Return ResourceManager.GetString("Brightness", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BrightnessDescription() As String
            Get
                Return ResourceManager.GetString("BrightnessDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BrokenRock() As String
            Get
                Return ResourceManager.GetString("BrokenRock", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BrokenRockDevelopment() As String
            Get
                Return ResourceManager.GetString("BrokenRockDevelopment", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BrokenRockStoping() As String
            Get
                Return ResourceManager.GetString("BrokenRockStoping", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BuildConveyor() As String
            Get
                Return ResourceManager.GetString("BuildConveyor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BuildDuct() As String
            Get
                Return ResourceManager.GetString("BuildDuct", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Building() As String
            Get
                Return ResourceManager.GetString("Building", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BuildingSensitivityMatrix() As String
            Get
                Return ResourceManager.GetString("BuildingSensitivityMatrix", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BuildPreviewedRamp() As String
            Get
                Return ResourceManager.GetString("BuildPreviewedRamp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BuildWaterway() As String
            Get
                Return ResourceManager.GetString("BuildWaterway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Burn() As String
            Get
                Return ResourceManager.GetString("Burn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Burn_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Burn_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Burner_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Burner_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BurnRateEnd() As String
            Get
                Return ResourceManager.GetString("BurnRateEnd", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property BurnRateStart() As String
            Get
                Return ResourceManager.GetString("BurnRateStart", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property buzz() As String
            Get
                Return ResourceManager.GetString("buzz", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property ByCollapsedRockPorosity() As String
            Get
                Return ResourceManager.GetString("ByCollapsedRockPorosity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property byFactorOf() As String
            Get
                Return ResourceManager.GetString("byFactorOf", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property ByMinimumHeight() As String
            Get
                Return ResourceManager.GetString("ByMinimumHeight", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property C1000m() As String
            Get
                Return ResourceManager.GetString("C1000m", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Calculated() As String
            Get
                Return ResourceManager.GetString("Calculated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CalculateVRT() As String
            Get
                Return ResourceManager.GetString("CalculateVRT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Calculating() As String
            Get
                Return ResourceManager.GetString("Calculating", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CalculationImpossibleWithCurrentInputs() As String
            Get
                Return ResourceManager.GetString("CalculationImpossibleWithCurrentInputs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CalculatorName() As String
            Get
                Return ResourceManager.GetString("CalculatorName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Calibrating() As String
            Get
                Return ResourceManager.GetString("Calibrating", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CalibrationDone() As String
            Get
                Return ResourceManager.GetString("CalibrationDone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CalibrationNotAchieved() As String
            Get
                Return ResourceManager.GetString("CalibrationNotAchieved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Cancel() As String
            Get
                Return ResourceManager.GetString("Cancel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CancellingSimulation() As String
            Get
                Return ResourceManager.GetString("CancellingSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CancelTheGoalSeek() As String
            Get
                Return ResourceManager.GetString("CancelTheGoalSeek", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotAddOrChangeSensorsOnMultipleAirways() As String
            Get
                Return ResourceManager.GetString("CannotAddOrChangeSensorsOnMultipleAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotAllocateSufficientMemoryForReservedGraphicsElements() As String
            Get
                Return ResourceManager.GetString("CannotAllocateSufficientMemoryForReservedGraphicsElements", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotBuildConveyorsOnDucts() As String
            Get
                Return ResourceManager.GetString("CannotBuildConveyorsOnDucts", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotBuildDuctsOnWaterways() As String
            Get
                Return ResourceManager.GetString("CannotBuildDuctsOnWaterways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotBuildWaterwaysOnDucts() As String
            Get
                Return ResourceManager.GetString("CannotBuildWaterwaysOnDucts", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotDeleteANodeWithMultipleAttachedAirways() As String
            Get
                Return ResourceManager.GetString("CannotDeleteANodeWithMultipleAttachedAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotDeleteTheDefaultUnitSettings() As String
            Get
                Return ResourceManager.GetString("CannotDeleteTheDefaultUnitSettings", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotFindExamplesFolder() As String
            Get
                Return ResourceManager.GetString("CannotFindExamplesFolder", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotFindFile() As String
            Get
                Return ResourceManager.GetString("CannotFindFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotMergeFile() As String
            Get
                Return ResourceManager.GetString("CannotMergeFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotOpenHelpFileEnsureAdobeAcrobatViewerIsInstalled() As String
            Get
                Return ResourceManager.GetString("CannotOpenHelpFileEnsureAdobeAcrobatViewerIsInstalled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CanNotReconnectToTheDatabaseAtThisTimeCheckYourNetwork() As String
            Get
                Return ResourceManager.GetString("CanNotReconnectToTheDatabaseAtThisTimeCheckYourNetwork", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotReDoAnyMoreSteps() As String
            Get
                Return ResourceManager.GetString("CannotReDoAnyMoreSteps", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotReserveSufficientMemoryForAirways() As String
            Get
                Return ResourceManager.GetString("CannotReserveSufficientMemoryForAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property CannotSaveSameFanIDToMultipleAirways() As String
            Get
                Return ResourceManager.GetString("CannotSaveSameFanIDToMultipleAirways", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
