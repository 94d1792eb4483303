Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property CostPerMetreShaft() As String
            Get
                Return ResourceManager.GetString("CostPerMetreShaft", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CostPerMetreShaftDescription() As String
            Get
                Return ResourceManager.GetString("CostPerMetreShaftDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CostPerMetreVert() As String
            Get
                Return ResourceManager.GetString("CostPerMetreVert", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CostPerMetreVertDescription() As String
            Get
                Return ResourceManager.GetString("CostPerMetreVertDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CostREV() As String
            Get
                Return ResourceManager.GetString("CostREV", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotAccessEvaluationWebPagePleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwVentsimComRegistrationRegistrationFormAspx() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessEvaluationWebPagePleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwVen" &
                        "tsimComRegistrationRegistrationFormAspx", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotAccessTheEvaluationWebPagePleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwVentsimComRegistrationRegistrationFormAspx() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessTheEvaluationWebPagePleaseEnterTheFollowingLinkIntoYourBrowserHttpWww" &
                        "VentsimComRegistrationRegistrationFormAspx", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotAccessUpdateFile() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessUpdateFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotAccessUpdateFileYouMayNotHaveFTPAccessOrPermissionPleaseEnterTheHTTPAccessMethodOrEnterTheFollowingLinkIntoYourBrowserHttpWwwVentsimComFilesVvsetupExe() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessUpdateFileYouMayNotHaveFTPAccessOrPermissionPleaseEnterTheHTTPAccessM" &
                        "ethodOrEnterTheFollowingLinkIntoYourBrowserHttpWwwVentsimComFilesVvsetupExe", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotBrowseWebPage() As String
            Get
                Return ResourceManager.GetString("CouldNotBrowseWebPage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotCreateTemporaryDataStorageForOfflineModeContact() As String
            Get
                Return ResourceManager.GetString("CouldNotCreateTemporaryDataStorageForOfflineModeContact", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotCreateTheFolder() As String
            Get
                Return ResourceManager.GetString("CouldNotCreateTheFolder", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotFindMasterTemplateLink() As String
            Get
                Return ResourceManager.GetString("CouldNotFindMasterTemplateLink", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotGatherAnyInformation() As String
            Get
                Return ResourceManager.GetString("CouldNotGatherAnyInformation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotLocateTheDirectXDiagnosticProgram() As String
            Get
                Return ResourceManager.GetString("CouldNotLocateTheDirectXDiagnosticProgram", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotSavePictureAtThisFileLocation() As String
            Get
                Return ResourceManager.GetString("CouldNotSavePictureAtThisFileLocation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CouldNotSavePictureAtThisFileLocation1() As String
            Get
                Return ResourceManager.GetString("CouldNotSavePictureAtThisFileLocation1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CoundNotStartUpdateFile() As String
            Get
                Return ResourceManager.GetString("CoundNotStartUpdateFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Counter() As String
            Get
                Return ResourceManager.GetString("Counter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CreatesPeriodicalArchivedFilesEveryHour() As String
            Get
                Return ResourceManager.GetString("CreatesPeriodicalArchivedFilesEveryHour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CriticalMemoryShortage() As String
            Get
                Return ResourceManager.GetString("CriticalMemoryShortage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CriticalVelocityFireHRR() As String
            Get
                Return ResourceManager.GetString("CriticalVelocityFireHRR", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CriticalVelocityFireHRRDescription() As String
            Get
                Return ResourceManager.GetString("CriticalVelocityFireHRRDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Currency() As String
            Get
                Return ResourceManager.GetString("Currency", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrencyDescription() As String
            Get
                Return ResourceManager.GetString("CurrencyDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Current() As String
            Get
                Return ResourceManager.GetString("Current", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentCloneApplySettings() As String
            Get
                Return ResourceManager.GetString("CurrentCloneApplySettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentComputerLicenseInformation() As String
            Get
                Return ResourceManager.GetString("CurrentComputerLicenseInformation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentDisplayMode() As String
            Get
                Return ResourceManager.GetString("CurrentDisplayMode", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentLifeTimeCostForSize() As String
            Get
                Return ResourceManager.GetString("CurrentLifeTimeCostForSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentQuickViewRemoved() As String
            Get
                Return ResourceManager.GetString("CurrentQuickViewRemoved", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentSixe() As String
            Get
                Return ResourceManager.GetString("CurrentSixe", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentStageAirways() As String
            Get
                Return ResourceManager.GetString("CurrentStageAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentStageSegments() As String
            Get
                Return ResourceManager.GetString("CurrentStageSegments", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentVerLabel() As String
            Get
                Return ResourceManager.GetString("CurrentVerLabel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentYear() As String
            Get
                Return ResourceManager.GetString("CurrentYear", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurrentYearDescription() As String
            Get
                Return ResourceManager.GetString("CurrentYearDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CursorScaleSize() As String
            Get
                Return ResourceManager.GetString("CursorScaleSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Curve() As String
            Get
                Return ResourceManager.GetString("Curve", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurveDensity() As String
            Get
                Return ResourceManager.GetString("CurveDensity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CurveValue() As String
            Get
                Return ResourceManager.GetString("CurveValue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Custom() As String
            Get
                Return ResourceManager.GetString("Custom", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Custom1() As String
            Get
                Return ResourceManager.GetString("Custom1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomFanCurveValueTooltip() As String
            Get
                Return ResourceManager.GetString("CustomFanCurveValueTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomHeatSourceNotFound() As String
            Get
                Return ResourceManager.GetString("CustomHeatSourceNotFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomIconsAreNotSupportedOnThisTypeOfGraphicsCard() As String
            Get
                Return ResourceManager.GetString("CustomIconsAreNotSupportedOnThisTypeOfGraphicsCard", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_H2() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_H2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_H2Description() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_H2Description", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_H2S() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_H2S", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_H2SDescription() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_H2SDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_HCN() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_HCN", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_HCNDescription() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_HCNDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_SIL() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_SIL", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_SILDescription() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_SILDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_SO2() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_SO2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomisableGasName_SO2Description() As String
            Get
                Return ResourceManager.GetString("CustomisableGasName_SO2Description", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomResistanceDisplayThreshhold() As String
            Get
                Return ResourceManager.GetString("CustomResistanceDisplayThreshhold", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomResistanceDisplayThreshholdDescription() As String
            Get
                Return ResourceManager.GetString("CustomResistanceDisplayThreshholdDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CustomValue() As String
            Get
                Return ResourceManager.GetString("CustomValue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CycleTime() As String
            Get
                Return ResourceManager.GetString("CycleTime", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CycleTimeDescription() As String
            Get
                Return ResourceManager.GetString("CycleTimeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property D() As String
            Get
                Return ResourceManager.GetString("D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Damp() As String
            Get
                Return ResourceManager.GetString("Damp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Damper() As String
            Get
                Return ResourceManager.GetString("Damper", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Dampers() As String
            Get
                Return ResourceManager.GetString("Dampers", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DarcyFrictionFactor() As String
            Get
                Return ResourceManager.GetString("DarcyFrictionFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DarcyWeisbach() As String
            Get
                Return ResourceManager.GetString("DarcyWeisbach", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DarkerBlue() As String
            Get
                Return ResourceManager.GetString("DarkerBlue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataAveraging() As String
            Get
                Return ResourceManager.GetString("DataAveraging", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DatabasesFound() As String
            Get
                Return ResourceManager.GetString("DatabasesFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataBox() As String
            Get
                Return ResourceManager.GetString("DataBox", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Databoxes() As String
            Get
                Return ResourceManager.GetString("Databoxes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataBoxSource() As String
            Get
                Return ResourceManager.GetString("DataBoxSource", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataDisplay() As String
            Get
                Return ResourceManager.GetString("DataDisplay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataEntryError() As String
            Get
                Return ResourceManager.GetString("DataEntryError", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataExceedsMaximumNumberOfNodes() As String
            Get
                Return ResourceManager.GetString("DataExceedsMaximumNumberOfNodes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataFile() As String
            Get
                Return ResourceManager.GetString("DataFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataIsOnTheWindowsClipboardAndCanNowBePastedIntoAnother() As String
            Get
                Return ResourceManager.GetString("DataIsOnTheWindowsClipboardAndCanNowBePastedIntoAnother", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataRefreshed() As String
            Get
                Return ResourceManager.GetString("DataRefreshed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataShow() As String
            Get
                Return ResourceManager.GetString("DataShow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DateLabel() As String
            Get
                Return ResourceManager.GetString("DateLabel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DateMined() As String
            Get
                Return ResourceManager.GetString("DateMined", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DateMined_EntryTooltip() As String
            Get
                Return ResourceManager.GetString("DateMined_EntryTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DateMined_ExitTooltip() As String
            Get
                Return ResourceManager.GetString("DateMined_ExitTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DateTime() As String
            Get
                Return ResourceManager.GetString("DateTime", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Day() As String
            Get
                Return ResourceManager.GetString("Day", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DayNight() As String
            Get
                Return ResourceManager.GetString("DayNight", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Days() As String
            Get
                Return ResourceManager.GetString("Days", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DaysUntilLicenseExpiry() As String
            Get
                Return ResourceManager.GetString("DaysUntilLicenseExpiry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DctExtension() As String
            Get
                Return ResourceManager.GetString("DctExtension", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Deactivate() As String
            Get
                Return ResourceManager.GetString("Deactivate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeadEnd() As String
            Get
                Return ResourceManager.GetString("DeadEnd", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DecayContaminantHalfLifeSec() As String
            Get
                Return ResourceManager.GetString("DecayContaminantHalfLifeSec", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DecayContaminantHalfLifeSecDescription() As String
            Get
                Return ResourceManager.GetString("DecayContaminantHalfLifeSecDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DecayDPMHalfLifeSec() As String
            Get
                Return ResourceManager.GetString("DecayDPMHalfLifeSec", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DecayDPMHalfLifeSecDescription() As String
            Get
                Return ResourceManager.GetString("DecayDPMHalfLifeSecDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property December() As String
            Get
                Return ResourceManager.GetString("December", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property defAirType() As String
            Get
                Return ResourceManager.GetString("defAirType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property defAirTypeCatagory() As String
            Get
                Return ResourceManager.GetString("defAirTypeCatagory", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property defAirTypeNumber() As String
            Get
                Return ResourceManager.GetString("defAirTypeNumber", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property defAirwayElevation() As String
            Get
                Return ResourceManager.GetString("defAirwayElevation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaulsSaveFailed() As String
            Get
                Return ResourceManager.GetString("DefaulsSaveFailed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultColour() As String
            Get
                Return ResourceManager.GetString("DefaultColour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultName() As String
            Get
                Return ResourceManager.GetString("DefaultName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultRefugeBayWorkerCapacity() As String
            Get
                Return ResourceManager.GetString("DefaultRefugeBayWorkerCapacity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultRefugeBayWorkerCapacityDescription() As String
            Get
                Return ResourceManager.GetString("DefaultRefugeBayWorkerCapacityDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultResistance() As String
            Get
                Return ResourceManager.GetString("DefaultResistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultRock() As String
            Get
                Return ResourceManager.GetString("DefaultRock", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Defaults2() As String
            Get
                Return ResourceManager.GetString("Defaults2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultScreenCursorMode() As String
            Get
                Return ResourceManager.GetString("DefaultScreenCursorMode", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultScreenCursorModeDescription() As String
            Get
                Return ResourceManager.GetString("DefaultScreenCursorModeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultShockLoss() As String
            Get
                Return ResourceManager.GetString("DefaultShockLoss", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DefaultsSavedSuccessfully() As String
            Get
                Return ResourceManager.GetString("DefaultsSavedSuccessfully", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property defLevels() As String
            Get
                Return ResourceManager.GetString("defLevels", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Degrees() As String
            Get
                Return ResourceManager.GetString("Degrees", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DegreesTurnClockwiseVeDegreesTurnCounterclockwise() As String
            Get
                Return ResourceManager.GetString("DegreesTurnClockwiseVeDegreesTurnCounterclockwise", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Delete() As String
            Get
                Return ResourceManager.GetString("Delete", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeleteAfterLoad() As String
            Get
                Return ResourceManager.GetString("DeleteAfterLoad", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Deleted() As String
            Get
                Return ResourceManager.GetString("Deleted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeleteDuplicates() As String
            Get
                Return ResourceManager.GetString("DeleteDuplicates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeleteNewer() As String
            Get
                Return ResourceManager.GetString("DeleteNewer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeleteOlder() As String
            Get
                Return ResourceManager.GetString("DeleteOlder", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeleteOutsideOfFence() As String
            Get
                Return ResourceManager.GetString("DeleteOutsideOfFence", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeleteRows() As String
            Get
                Return ResourceManager.GetString("DeleteRows", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeleteView() As String
            Get
                Return ResourceManager.GetString("DeleteView", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeleteViewName() As String
            Get
                Return ResourceManager.GetString("DeleteViewName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeletionOfAirTypeIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("DeletionOfAirTypeIsNotPermitted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeletionOfLayerIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("DeletionOfLayerIsNotPermitted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeletionOfTheNoVehiclePresetIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("DeletionOfTheNoVehiclePresetIsNotPermitted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeletionOfTheStopResistanceIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("DeletionOfTheStopResistanceIsNotPermitted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DEMO_ADVANCED() As String
            Get
                Return ResourceManager.GetString("DEMO_ADVANCED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DEMO_STANDARD() As String
            Get
                Return ResourceManager.GetString("DEMO_STANDARD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Density() As String
            Get
                Return ResourceManager.GetString("Density", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DensityVariationTooLargeForCompressibleFlow() As String
            Get
                Return ResourceManager.GetString("DensityVariationTooLargeForCompressibleFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Desc() As String
            Get
                Return ResourceManager.GetString("Desc", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Description() As String
            Get
                Return ResourceManager.GetString("Description", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeswikCoordinate() As String
            Get
                Return ResourceManager.GetString("DeswikCoordinate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeswikShape() As String
            Get
                Return ResourceManager.GetString("DeswikShape", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property detected() As String
            Get
                Return ResourceManager.GetString("detected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Development() As String
            Get
                Return ResourceManager.GetString("Development", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DevelopmentHeading() As String
            Get
                Return ResourceManager.GetString("DevelopmentHeading", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviationFromMean() As String
            Get
                Return ResourceManager.GetString("DeviationFromMean", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviationRatio() As String
            Get
                Return ResourceManager.GetString("DeviationRatio", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Device() As String
            Get
                Return ResourceManager.GetString("Device", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceSensors() As String
            Get
                Return ResourceManager.GetString("DeviceSensors", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DewPointTemperature() As String
            Get
                Return ResourceManager.GetString("DewPointTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Diameter() As String
            Get
                Return ResourceManager.GetString("Diameter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DidNotLoadExitingFileLoadRoutine() As String
            Get
                Return ResourceManager.GetString("DidNotLoadExitingFileLoadRoutine", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DidYouMeanToSelectTheGroup() As String
            Get
                Return ResourceManager.GetString("DidYouMeanToSelectTheGroup", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DidYouWantToMergePresets() As String
            Get
                Return ResourceManager.GetString("DidYouWantToMergePresets", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Diesel() As String
            Get
                Return ResourceManager.GetString("Diesel", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
