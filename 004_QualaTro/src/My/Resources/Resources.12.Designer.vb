Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property HeatSegmentLengthDescription() As String
            Get
                Return ResourceManager.GetString("HeatSegmentLengthDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSensible() As String
            Get
                Return ResourceManager.GetString("HeatSensible", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSensitivity() As String
            Get
                Return ResourceManager.GetString("HeatSensitivity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSigma() As String
            Get
                Return ResourceManager.GetString("HeatSigma", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSim_Iteration() As String
            Get
                Return ResourceManager.GetString("HeatSim_Iteration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSim_Pass() As String
            Get
                Return ResourceManager.GetString("HeatSim_Pass", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimOutOfDate() As String
            Get
                Return ResourceManager.GetString("HeatSimOutOfDate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimulatesCorrectly() As String
            Get
                Return ResourceManager.GetString("HeatSimulatesCorrectly", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimulation() As String
            Get
                Return ResourceManager.GetString("HeatSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimulationError() As String
            Get
                Return ResourceManager.GetString("HeatSimulationError", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimulationFailed() As String
            Get
                Return ResourceManager.GetString("HeatSimulationFailed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimulationIncomplete() As String
            Get
                Return ResourceManager.GetString("HeatSimulationIncomplete", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimulationInProgress() As String
            Get
                Return ResourceManager.GetString("HeatSimulationInProgress", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimulationProducesNoErrorsLookForStableSimulation() As String
            Get
                Return ResourceManager.GetString("HeatSimulationProducesNoErrorsLookForStableSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSimulationSuccessful() As String
            Get
                Return ResourceManager.GetString("HeatSimulationSuccessful", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSource() As String
            Get
                Return ResourceManager.GetString("HeatSource", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSourceName() As String
            Get
                Return ResourceManager.GetString("HeatSourceName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSourceNameNotFound() As String
            Get
                Return ResourceManager.GetString("HeatSourceNameNotFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSourceNotFound() As String
            Get
                Return ResourceManager.GetString("HeatSourceNotFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSources() As String
            Get
                Return ResourceManager.GetString("HeatSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatStrata() As String
            Get
                Return ResourceManager.GetString("HeatStrata", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatStrataPerLength() As String
            Get
                Return ResourceManager.GetString("HeatStrataPerLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatStrataPerLengthLatent() As String
            Get
                Return ResourceManager.GetString("HeatStrataPerLengthLatent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatStrataPerLengthSensible() As String
            Get
                Return ResourceManager.GetString("HeatStrataPerLengthSensible", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatTrackName() As String
            Get
                Return ResourceManager.GetString("HeatTrackName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatTransferFactor() As String
            Get
                Return ResourceManager.GetString("HeatTransferFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatTransferFactorDescription() As String
            Get
                Return ResourceManager.GetString("HeatTransferFactorDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Heavy() As String
            Get
                Return ResourceManager.GetString("Heavy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Height() As String
            Get
                Return ResourceManager.GetString("Height", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeightDatum() As String
            Get
                Return ResourceManager.GetString("HeightDatum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeightImperial() As String
            Get
                Return ResourceManager.GetString("HeightImperial", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeightMetric() As String
            Get
                Return ResourceManager.GetString("HeightMetric", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Help() As String
            Get
                Return ResourceManager.GetString("Help", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Hidden() As String
            Get
                Return ResourceManager.GetString("Hidden", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HideExcludedIcon() As String
            Get
                Return ResourceManager.GetString("HideExcludedIcon", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HideExcludedIconDescription() As String
            Get
                Return ResourceManager.GetString("HideExcludedIconDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HideTextWhileRotating() As String
            Get
                Return ResourceManager.GetString("HideTextWhileRotating", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HideTextWhileRotatingDescription() As String
            Get
                Return ResourceManager.GetString("HideTextWhileRotatingDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HideWarning() As String
            Get
                Return ResourceManager.GetString("HideWarning", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property High() As String
            Get
                Return ResourceManager.GetString("High", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HighDensityPolyethylene() As String
            Get
                Return ResourceManager.GetString("HighDensityPolyethylene", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HighestScore() As String
            Get
                Return ResourceManager.GetString("HighestScore", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Highlighted() As String
            Get
                Return ResourceManager.GetString("Highlighted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HorizontalAccessDesign() As String
            Get
                Return ResourceManager.GetString("HorizontalAccessDesign", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Hours() As String
            Get
                Return ResourceManager.GetString("Hours", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Mibevia() As String
            Get
                Return ResourceManager.GetString("Mibevia", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MibeviaChartCopyright() As String
            Get
                Return ResourceManager.GetString("MibeviaChartCopyright", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MibeviaChartLogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MibeviaChartLogo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property MibeviaChartLogo_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MibeviaChartLogo_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property MibeviaCopyright() As String
            Get
                Return ResourceManager.GetString("MibeviaCopyright", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MibeviaCopyrightMini() As String
            Get
                Return ResourceManager.GetString("MibeviaCopyrightMini", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HpMile() As String
            Get
                Return ResourceManager.GetString("HpMile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HRR() As String
            Get
                Return ResourceManager.GetString("HRR", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property httpMaintenance() As String
            Get
                Return ResourceManager.GetString("httpMaintenance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HTTPWebUpdate() As String
            Get
                Return ResourceManager.GetString("HTTPWebUpdate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimCom() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimCom", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimComBuyNowRequestQuotation() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimComBuyNowRequestQuotation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimComDownloadArchivedDownloads() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimComDownloadArchivedDownloads", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimComFilesVvsetup3Exe() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimComFilesVvsetup3Exe", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimComPurchaseHtml() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimComPurchaseHtml", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimComRegistrationRegistrationFormAspx() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimComRegistrationRegistrationFormAspx", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimComWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimComWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimFanHelpPageEditForm() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimFanHelpPageEditForm", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimFanHelpPagePresets() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimFanHelpPagePresets", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimFireWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimFireWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimGeneralRussianWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimGeneralRussianWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimGeneralSpanishWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimGeneralSpanishWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimGeneralWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimGeneralWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimHeatWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimHeatWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimRadonWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimRadonWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimTrue() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimTrue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimVentControlWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimVentControlWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HttpWwwVentsimVentLogWebinar() As String
            Get
                Return ResourceManager.GetString("HttpWwwVentsimVentLogWebinar", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Humidity() As String
            Get
                Return ResourceManager.GetString("Humidity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HumidityDifference() As String
            Get
                Return ResourceManager.GetString("HumidityDifference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HydraulicOil() As String
            Get
                Return ResourceManager.GetString("HydraulicOil", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Hydrogen() As String
            Get
                Return ResourceManager.GetString("Hydrogen", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HydrogenChloride() As String
            Get
                Return ResourceManager.GetString("HydrogenChloride", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HydrogenCyanide() As String
            Get
                Return ResourceManager.GetString("HydrogenCyanide", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HydrogenFluoride() As String
            Get
                Return ResourceManager.GetString("HydrogenFluoride", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HydrogenSulphide() As String
            Get
                Return ResourceManager.GetString("HydrogenSulphide", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Icon() As String
            Get
                Return ResourceManager.GetString("Icon", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IconFanText() As String
            Get
                Return ResourceManager.GetString("IconFanText", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IconFanTextDescription() As String
            Get
                Return ResourceManager.GetString("IconFanTextDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IconFixDir_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IconFixDir_2024_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property IconNFlag_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IconNFlag_2024_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property IconResistanceText() As String
            Get
                Return ResourceManager.GetString("IconResistanceText", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IconResistanceTextDescription() As String
            Get
                Return ResourceManager.GetString("IconResistanceTextDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Icons() As String
            Get
                Return ResourceManager.GetString("Icons", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IconTransparency() As String
            Get
                Return ResourceManager.GetString("IconTransparency", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IconTransparencyDescription() As String
            Get
                Return ResourceManager.GetString("IconTransparencyDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Identifiers() As String
            Get
                Return ResourceManager.GetString("Identifiers", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfAirwaysAreNotCorrectlySizedThenVentsimCannotCalculateAndShowCorrectAirVelocitiesAndVelocityPressuresInAdditionAccurateHeatAndMoistureSimulationWillNotBePossible() As String
            Get
                Return ResourceManager.GetString("IfAirwaysAreNotCorrectlySizedThenVentsimCannotCalculateAndShowCorrectAirVelocitiesAndVelocityPressuresInAdditionAccurateHeatAndMoistureSimulationWillNotBePossible", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfFanTotalPressureCurvesAreUsedATotalPressureSimulaton() As String
            Get
                Return ResourceManager.GetString("IfFanTotalPressureCurvesAreUsedATotalPressureSimulaton", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfSTAGESHaveBeenUsedEnsureTheRelevantStagesAreClearly() As String
            Get
                Return ResourceManager.GetString("IfSTAGESHaveBeenUsedEnsureTheRelevantStagesAreClearly", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfTheSimulationStillAppearsToBeConvergingYouCanIncreaseTheIterationsOrTemperatureErrorLimitInTheSettingsHeatSimulationMenu() As String
            Get
                Return ResourceManager.GetString("IfTheSimulationStillAppearsToBeConvergingYouCanIncreaseTheIterationsOrTemperatureErrorLimitInTheSettingsHeatSimulationMenu", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfWaterSuspensionInShaftsDueToCondensationOrGroundWater() As String
            Get
                Return ResourceManager.GetString("IfWaterSuspensionInShaftsDueToCondensationOrGroundWater", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfYouWouldLikeToPurchaseAdditionalMaintenanceAndUpgradesPleaseContactAdminVentsimComOrOrderFromTheWebSiteHttpWwwVentsimComGENERIC() As String
            Get
                Return ResourceManager.GetString("IfYouWouldLikeToPurchaseAdditionalMaintenanceAndUpgradesPleaseContactAdminVentsimComOrOrderFromTheWebSiteHttpWwwVentsimComGENERIC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfYouWouldLikeToPurchaseAdditionalMaintenanceAndUpgradesPleaseContactAdminVentsimComOrOrderFromTheWebSiteHttpWwwVentsimComJALRILIN() As String
            Get
                Return ResourceManager.GetString("IfYouWouldLikeToPurchaseAdditionalMaintenanceAndUpgradesPleaseContactAdminVentsimComOrOrderFromTheWebSiteHttpWwwVentsimComJALRILIN", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfYouWouldLikeToPurchaseAdditionalMaintenanceAndUpgradesPleaseContactAdminVentsimComOrOrderFromTheWebSiteHttpWwwVentsimComVALVATEC() As String
            Get
                Return ResourceManager.GetString("IfYouWouldLikeToPurchaseAdditionalMaintenanceAndUpgradesPleaseContactAdminVentsimComOrOrderFromTheWebSiteHttpWwwVentsimComVALVATEC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IfYouWouldLikeToPurchaseAdditionalMaintenanceForFurtherUpdatesAndSupport() As String
            Get
                Return ResourceManager.GetString("IfYouWouldLikeToPurchaseAdditionalMaintenanceForFurtherUpdatesAndSupport", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IgnoreHeatBalanceErrorDescription() As String
            Get
                Return ResourceManager.GetString("IgnoreHeatBalanceErrorDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IgnoreWarnings() As String
            Get
                Return ResourceManager.GetString("IgnoreWarnings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IgnoreWarningsDescription() As String
            Get
                Return ResourceManager.GetString("IgnoreWarningsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ImageTooSmall() As String
            Get
                Return ResourceManager.GetString("ImageTooSmall", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Imbalance() As String
            Get
                Return ResourceManager.GetString("Imbalance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ImpliedImbalance() As String
            Get
                Return ResourceManager.GetString("ImpliedImbalance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ImpliedQuantity() As String
            Get
                Return ResourceManager.GetString("ImpliedQuantity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Import() As String
            Get
                Return ResourceManager.GetString("Import", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ImportPicture() As String
            Get
                Return ResourceManager.GetString("ImportPicture", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ImportSchemaName() As String
            Get
                Return ResourceManager.GetString("ImportSchemaName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ImpossibleInAir() As String
            Get
                Return ResourceManager.GetString("ImpossibleInAir", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Inactive() As String
            Get
                Return ResourceManager.GetString("Inactive", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InAirwayNode() As String
            Get
                Return ResourceManager.GetString("InAirwayNode", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Inches() As String
            Get
                Return ResourceManager.GetString("Inches", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property includeConveyorToAirwayHeatTransfer() As String
            Get
                Return ResourceManager.GetString("includeConveyorToAirwayHeatTransfer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property includeConveyorToAirwayHeatTransferDescription() As String
            Get
                Return ResourceManager.GetString("includeConveyorToAirwayHeatTransferDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property includeDuctAirwayHeatTransfer() As String
            Get
                Return ResourceManager.GetString("includeDuctAirwayHeatTransfer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property includeDuctAirwayHeatTransferDescription() As String
            Get
                Return ResourceManager.GetString("includeDuctAirwayHeatTransferDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IncludeRadonDecay() As String
            Get
                Return ResourceManager.GetString("IncludeRadonDecay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IncludeRadonDecayDescription() As String
            Get
                Return ResourceManager.GetString("IncludeRadonDecayDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property includeWaterwayToAirwayHeatTransfer() As String
            Get
                Return ResourceManager.GetString("includeWaterwayToAirwayHeatTransfer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property includeWaterwayToAirwayHeatTransferDescription() As String
            Get
                Return ResourceManager.GetString("includeWaterwayToAirwayHeatTransferDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Including() As String
            Get
                Return ResourceManager.GetString("Including", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IncludingDuct() As String
            Get
                Return ResourceManager.GetString("IncludingDuct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Incoming() As String
            Get
                Return ResourceManager.GetString("Incoming", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InconsistentAirwayShape() As String
            Get
                Return ResourceManager.GetString("InconsistentAirwayShape", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InconsistentRockTemperaturesAndGradients() As String
            Get
                Return ResourceManager.GetString("InconsistentRockTemperaturesAndGradients", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IncorrectDataFormat() As String
            Get
                Return ResourceManager.GetString("IncorrectDataFormat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IncorrectPassword() As String
            Get
                Return ResourceManager.GetString("IncorrectPassword", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IncreaseTheSizeOfTheReferenceMemoryInTheVentsimSettings() As String
            Get
                Return ResourceManager.GetString("IncreaseTheSizeOfTheReferenceMemoryInTheVentsimSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IncreasingAccuracy() As String
            Get
                Return ResourceManager.GetString("IncreasingAccuracy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IndexNumber() As String
            Get
                Return ResourceManager.GetString("IndexNumber", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IndexNumberToolTip() As String
            Get
                Return ResourceManager.GetString("IndexNumberToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Indirect() As String
            Get
                Return ResourceManager.GetString("Indirect", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property INDIVIDUALAIRWAYSCaps() As String
            Get
                Return ResourceManager.GetString("INDIVIDUALAIRWAYSCaps", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Infinite() As String
            Get
                Return ResourceManager.GetString("Infinite", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Information() As String
            Get
                Return ResourceManager.GetString("Information", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Inherit() As String
            Get
                Return ResourceManager.GetString("Inherit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Inherited() As String
            Get
                Return ResourceManager.GetString("Inherited", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InheritLayersConvertCentrelines() As String
            Get
                Return ResourceManager.GetString("InheritLayersConvertCentrelines", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InheritLayersConvertCentrelinesDescription() As String
            Get
                Return ResourceManager.GetString("InheritLayersConvertCentrelinesDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InheritStagesConvertCentrelines() As String
            Get
                Return ResourceManager.GetString("InheritStagesConvertCentrelines", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InheritStagesConvertCentrelinesDescription() As String
            Get
                Return ResourceManager.GetString("InheritStagesConvertCentrelinesDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InitializingHeat() As String
            Get
                Return ResourceManager.GetString("InitializingHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InitialUndilutedConcentration() As String
            Get
                Return ResourceManager.GetString("InitialUndilutedConcentration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Injection() As String
            Get
                Return ResourceManager.GetString("Injection", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
