Namespace My.Resources

    Public Module Resources

        Public ReadOnly Property UseWetnessFractionNonSplitMethodDescription() As String
            Get
                Return ResourceManager.GetString("UseWetnessFractionNonSplitMethodDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UsingAdvancedSettings() As String
            Get
                Return ResourceManager.GetString("UsingAdvancedSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UtilisationFactor() As String
            Get
                Return ResourceManager.GetString("UtilisationFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property V() As String
            Get
                Return ResourceManager.GetString("V", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valueOf() As String
            Get
                Return ResourceManager.GetString("valueOf", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Values() As String
            Get
                Return ResourceManager.GetString("Values", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Variation() As String
            Get
                Return ResourceManager.GetString("Variation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Vehicle() As String
            Get
                Return ResourceManager.GetString("Vehicle", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Vehicles() As String
            Get
                Return ResourceManager.GetString("Vehicles", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VehicleTooBigForAirway() As String
            Get
                Return ResourceManager.GetString("VehicleTooBigForAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Velocity() As String
            Get
                Return ResourceManager.GetString("Velocity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VelocityDifference() As String
            Get
                Return ResourceManager.GetString("VelocityDifference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VelocityInAirwayTooLow() As String
            Get
                Return ResourceManager.GetString("VelocityInAirwayTooLow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VelocityLimitExceeded() As String
            Get
                Return ResourceManager.GetString("VelocityLimitExceeded", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VelocityPressure() As String
            Get
                Return ResourceManager.GetString("VelocityPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property velocityPressures() As String
            Get
                Return ResourceManager.GetString("velocityPressures", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property velocityPressuresDescription() As String
            Get
                Return ResourceManager.GetString("velocityPressuresDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentConveyor() As String
            Get
                Return ResourceManager.GetString("VentConveyor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentCost() As String
            Get
                Return ResourceManager.GetString("VentCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentDuct() As String
            Get
                Return ResourceManager.GetString("VentDuct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentDuctLeakageHasBeenModified() As String
            Get
                Return ResourceManager.GetString("VentDuctLeakageHasBeenModified", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentDucts() As String
            Get
                Return ResourceManager.GetString("VentDucts", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentDuctSettings() As String
            Get
                Return ResourceManager.GetString("VentDuctSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentFIRE() As String
            Get
                Return ResourceManager.GetString("VentFIRE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentilationAirMethane() As String
            Get
                Return ResourceManager.GetString("VentilationAirMethane", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentLog() As String
            Get
                Return ResourceManager.GetString("VentLog", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogBackColour() As String
            Get
                Return ResourceManager.GetString("VentlogBackColour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogCanGraphHistoricalTrendsAtDifferentLocations() As String
            Get
                Return ResourceManager.GetString("VentlogCanGraphHistoricalTrendsAtDifferentLocations", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentLogCanNotConnectAtThisTimeHasTheVentLogFileBeen() As String
            Get
                Return ResourceManager.GetString("VentLogCanNotConnectAtThisTimeHasTheVentLogFileBeen", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogData() As String
            Get
                Return ResourceManager.GetString("VentlogData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentLogFileMoved() As String
            Get
                Return ResourceManager.GetString("VentLogFileMoved", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogIsASoftwarePackageDesignedToRecordAndStoreMany() As String
            Get
                Return ResourceManager.GetString("VentlogIsASoftwarePackageDesignedToRecordAndStoreMany", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentLogLogo64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VentLogLogo64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property VentlogName() As String
            Get
                Return ResourceManager.GetString("VentlogName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogStationAlreadyPresent() As String
            Get
                Return ResourceManager.GetString("VentlogStationAlreadyPresent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogStationExportFailed() As String
            Get
                Return ResourceManager.GetString("VentlogStationExportFailed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogStationName() As String
            Get
                Return ResourceManager.GetString("VentlogStationName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogStationsAdded() As String
            Get
                Return ResourceManager.GetString("VentlogStationsAdded", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentLogStationsFoundAndMappedToTheModel() As String
            Get
                Return ResourceManager.GetString("VentLogStationsFoundAndMappedToTheModel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogStationsUpdated() As String
            Get
                Return ResourceManager.GetString("VentlogStationsUpdated", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentlogTextColour() As String
            Get
                Return ResourceManager.GetString("VentlogTextColour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VENTSIM_TUNNELLING() As String
            Get
                Return ResourceManager.GetString("VENTSIM_TUNNELLING", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VENTSIM_TUNNELLING_DEMO() As String
            Get
                Return ResourceManager.GetString("VENTSIM_TUNNELLING_DEMO", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Ventsim3Files() As String
            Get
                Return ResourceManager.GetString("Ventsim3Files", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimCanDisplayTheseValuesWithinYourModelAndEvenUtilise() As String
            Get
                Return ResourceManager.GetString("VentsimCanDisplayTheseValuesWithinYourModelAndEvenUtilise", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimCanLinkIntoTheVentlogDatabaseAndAutomatically() As String
            Get
                Return ResourceManager.GetString("VentsimCanLinkIntoTheVentlogDatabaseAndAutomatically", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentSimConnect() As String
            Get
                Return ResourceManager.GetString("VentSimConnect", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimCostingDescription() As String
            Get
                Return ResourceManager.GetString("VentsimCostingDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentSimDesignFireSafetySplash() As String
            Get
                Return ResourceManager.GetString("VentSimDesignFireSafetySplash", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimDesignNoTradeMark() As String
            Get
                Return ResourceManager.GetString("VentsimDesignNoTradeMark", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentSimDesignSafety() As String
            Get
                Return ResourceManager.GetString("VentSimDesignSafety", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimFileOpenedInTunnelling() As String
            Get
                Return ResourceManager.GetString("VentsimFileOpenedInTunnelling", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimFound() As String
            Get
                Return ResourceManager.GetString("VentsimFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimHVAC() As String
            Get
                Return ResourceManager.GetString("VentsimHVAC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ventsimhvaclogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ventsimhvaclogo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property VentsimImage() As String
            Get
                Return ResourceManager.GetString("VentsimImage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimImage1() As String
            Get
                Return ResourceManager.GetString("VentsimImage1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimIsLowOnMemoryAndSomeAirwaysMayNotBeShown() As String
            Get
                Return ResourceManager.GetString("VentsimIsLowOnMemoryAndSomeAirwaysMayNotBeShown", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimLite() As String
            Get
                Return ResourceManager.GetString("VentsimLite", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimLocation() As String
            Get
                Return ResourceManager.GetString("VentsimLocation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimMain() As String
            Get
                Return ResourceManager.GetString("VentsimMain", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimMessage() As String
            Get
                Return ResourceManager.GetString("VentsimMessage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimMustCloseToEnableThisChange() As String
            Get
                Return ResourceManager.GetString("VentsimMustCloseToEnableThisChange", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimSettings() As String
            Get
                Return ResourceManager.GetString("VentsimSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimStoresBackupFilesOfYourCurrentProjectsToProtect() As String
            Get
                Return ResourceManager.GetString("VentsimStoresBackupFilesOfYourCurrentProjectsToProtect", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ventsimstudent1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ventsimstudent1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Public ReadOnly Property ventsimstudentlogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ventsimstudentlogo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property VentsimSystem() As String
            Get
                Return ResourceManager.GetString("VentsimSystem", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimTunnelling() As String
            Get
                Return ResourceManager.GetString("VentsimTunnelling", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimTunnellingFile() As String
            Get
                Return ResourceManager.GetString("VentsimTunnellingFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimTunnellingFileOpenedInDesign() As String
            Get
                Return ResourceManager.GetString("VentsimTunnellingFileOpenedInDesign", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimTunnellingFiles() As String
            Get
                Return ResourceManager.GetString("VentsimTunnellingFiles", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimTunnellingTM() As String
            Get
                Return ResourceManager.GetString("VentsimTunnellingTM", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimVisual() As String
            Get
                Return ResourceManager.GetString("VentsimVisual", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimVisualFiles() As String
            Get
                Return ResourceManager.GetString("VentsimVisualFiles", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimVisualLicensing() As String
            Get
                Return ResourceManager.GetString("VentsimVisualLicensing", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VENTSIMVISUALNETWORKSYSTEMSUMMARY() As String
            Get
                Return ResourceManager.GetString("VENTSIMVISUALNETWORKSYSTEMSUMMARY", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimVisualStartupDefaultsChangedBackToInitialInstallationSettings() As String
            Get
                Return ResourceManager.GetString("VentsimVisualStartupDefaultsChangedBackToInitialInstallationSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimVisualTemplateFile() As String
            Get
                Return ResourceManager.GetString("VentsimVisualTemplateFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimVisualWillCloseAfterTheUpdateIsDownloaded() As String
            Get
                Return ResourceManager.GetString("VentsimVisualWillCloseAfterTheUpdateIsDownloaded", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimWillAttemptAnAlternatedLoadingMethod() As String
            Get
                Return ResourceManager.GetString("VentsimWillAttemptAnAlternatedLoadingMethod", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimWillChangeAllEquivalentShockLengthsInTheNetworkToShockFactorXValuesPresetValuesWillBeFixedToTheNewValuesAreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("VentsimWillChangeAllEquivalentShockLengthsInTheNetworkToShockFactorXValuesPresetV" & _
                        "aluesWillBeFixedToTheNewValuesAreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimWillChangeAllShockFactorXValuesInTheNetworkToEquivalentLengthsPresetValuesWillBeFixedToTheNewValuesAreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("VentsimWillChangeAllShockFactorXValuesInTheNetworkToEquivalentLengthsPresetValue" & _
                        "sWillBeFixedToTheNewValuesAreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimWillCloseAndTheNewInstallerWillLaunch() As String
            Get
                Return ResourceManager.GetString("VentsimWillCloseAndTheNewInstallerWillLaunch", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentsimWillTryToReduceAirwayReservedMemory() As String
            Get
                Return ResourceManager.GetString("VentsimWillTryToReduceAirwayReservedMemory", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentTunnel_256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VentTunnel_256", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property VentTunnel_large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VentTunnel_large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property VentTunnel_medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VentTunnel_medium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property VentTunnel_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VentTunnel_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property VentWaterway() As String
            Get
                Return ResourceManager.GetString("VentWaterway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VentWaterwayHasBeenModified() As String
            Get
                Return ResourceManager.GetString("VentWaterwayHasBeenModified", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Version() As String
            Get
                Return ResourceManager.GetString("Version", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Version1() As String
            Get
                Return ResourceManager.GetString("Version1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VeryDry() As String
            Get
                Return ResourceManager.GetString("VeryDry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VeryFast() As String
            Get
                Return ResourceManager.GetString("VeryFast", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VeryHigh() As String
            Get
                Return ResourceManager.GetString("VeryHigh", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VeryLight() As String
            Get
                Return ResourceManager.GetString("VeryLight", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VerySlow() As String
            Get
                Return ResourceManager.GetString("VerySlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VerySmoothDuct() As String
            Get
                Return ResourceManager.GetString("VerySmoothDuct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VeryWet() As String
            Get
                Return ResourceManager.GetString("VeryWet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VeUpVeDown() As String
            Get
                Return ResourceManager.GetString("VeUpVeDown", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Video() As String
            Get
                Return ResourceManager.GetString("Video", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoCaptureFailed() As String
            Get
                Return ResourceManager.GetString("VideoCaptureFailed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoCaptureStillRunning() As String
            Get
                Return ResourceManager.GetString("VideoCaptureStillRunning", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoCreateDescription() As String
            Get
                Return ResourceManager.GetString("VideoCreateDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoDescription() As String
            Get
                Return ResourceManager.GetString("VideoDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFolder() As String
            Get
                Return ResourceManager.GetString("VideoFolder", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFolderDescription() As String
            Get
                Return ResourceManager.GetString("VideoFolderDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFolderDoesNotExist() As String
            Get
                Return ResourceManager.GetString("VideoFolderDoesNotExist", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFolderOpen() As String
            Get
                Return ResourceManager.GetString("VideoFolderOpen", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFolderOpenDescription() As String
            Get
                Return ResourceManager.GetString("VideoFolderOpenDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFolderSetting() As String
            Get
                Return ResourceManager.GetString("VideoFolderSetting", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFolderSettingDescription() As String
            Get
                Return ResourceManager.GetString("VideoFolderSettingDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFormat() As String
            Get
                Return ResourceManager.GetString("VideoFormat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFormatDescription() As String
            Get
                Return ResourceManager.GetString("VideoFormatDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFPSSetting() As String
            Get
                Return ResourceManager.GetString("VideoFPSSetting", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoFPSSettingDescription() As String
            Get
                Return ResourceManager.GetString("VideoFPSSettingDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoPlayerFailedToLaunch() As String
            Get
                Return ResourceManager.GetString("VideoPlayerFailedToLaunch", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoQualitySetting() As String
            Get
                Return ResourceManager.GetString("VideoQualitySetting", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoQualitySettingDescription() As String
            Get
                Return ResourceManager.GetString("VideoQualitySettingDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoRecorder() As String
            Get
                Return ResourceManager.GetString("VideoRecorder", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VIDEORECORDINGSTOPPED() As String
            Get
                Return ResourceManager.GetString("VIDEORECORDINGSTOPPED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoScaleSettingDescription() As String
            Get
                Return ResourceManager.GetString("VideoScaleSettingDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoSize() As String
            Get
                Return ResourceManager.GetString("VideoSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoSizeDescription() As String
            Get
                Return ResourceManager.GetString("VideoSizeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoStopMotion() As String
            Get
                Return ResourceManager.GetString("VideoStopMotion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoStopMotionDescription() As String
            Get
                Return ResourceManager.GetString("VideoStopMotionDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VideoWasNotCreated() As String
            Get
                Return ResourceManager.GetString("VideoWasNotCreated", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VietnameseLanguageNotSupportedInThisVersion() As String
            Get
                Return ResourceManager.GetString("VietnameseLanguageNotSupportedInThisVersion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VIEW_ONLY() As String
            Get
                Return ResourceManager.GetString("VIEW_ONLY", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property View3D_Type() As String
            Get
                Return ResourceManager.GetString("View3D_Type", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property View3D_TypeDescription() As String
            Get
                Return ResourceManager.GetString("View3D_TypeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ViewBackups() As String
            Get
                Return ResourceManager.GetString("ViewBackups", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ViewControllerProperties() As String
            Get
                Return ResourceManager.GetString("ViewControllerProperties", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VIEWER() As String
            Get
                Return ResourceManager.GetString("VIEWER", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VirginRockTemp() As String
            Get
                Return ResourceManager.GetString("VirginRockTemp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Visibility() As String
            Get
                Return ResourceManager.GetString("Visibility", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VNETFanImportComplete() As String
            Get
                Return ResourceManager.GetString("VNETFanImportComplete", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VNETModelImportComplete() As String
            Get
                Return ResourceManager.GetString("VNETModelImportComplete", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VoidSpaceHelp() As String
            Get
                Return ResourceManager.GetString("VoidSpaceHelp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Voltage() As String
            Get
                Return ResourceManager.GetString("Voltage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Volume() As String
            Get
                Return ResourceManager.GetString("Volume", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VolumeFlow() As String
            Get
                Return ResourceManager.GetString("VolumeFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VolumeInjection() As String
            Get
                Return ResourceManager.GetString("VolumeInjection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property VRT() As String
            Get
                Return ResourceManager.GetString("VRT", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Waitingforresponsefromwebserver() As String
            Get
                Return ResourceManager.GetString("Waitingforresponsefromwebserver", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Waitingforresponsefromwebserver1() As String
            Get
                Return ResourceManager.GetString("Waitingforresponsefromwebserver1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WalkRate() As String
            Get
                Return ResourceManager.GetString("WalkRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WalkRateDescription() As String
            Get
                Return ResourceManager.GetString("WalkRateDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property WarmestMonth() As String
            Get
                Return ResourceManager.GetString("WarmestMonth", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
