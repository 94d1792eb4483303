Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property RecalculateAutomaticShockLosses() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecalculateAutomaticShockLossesDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculatedAirwayLimit() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculatedAirwayLimitDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Recirculation() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculationFinder() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculationLimitPercentageDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculationLimitVolume() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculationLimitVolumeDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculationSearchCompleted() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculationStream() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecirculationWasFoundCheckTheFlashingHighlightedAreas() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Recommend() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecommendedLifeTimeCostSize() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecommendedSixe() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecommendFan() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecordAdded() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecordedBy() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Recordings() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecordsAdded() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecordsAtThisStationEtc() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecordsWereNotSynchronisedCorrectlyPleaseContactChasm() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecordsWereSynchronisedReconnectingToDatabase() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecordType() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecoveryFiles() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RecoveryFolderSize() As String
            Get
            End Get
        End Property

        Public ReadOnly Property rectionDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Reduced() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReduceTheDieselSensibleLatentAndRefrigerationByTheUtilisationFactor() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RedundantBulkheadsFromTheNetwork() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RedundantBulkheadsThisWillRemove() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Reference() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReferenceDensity() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReferenceElementsSelected() As String
            Get
            End Get
        End Property

        Public ReadOnly Property referencegraphicselements() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReferenceInFileTooBigToImport() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Referencelayersselected() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReferenceOffset() As String
            Get
            End Get
        End Property

        Public ReadOnly Property References() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReferencesNotFound() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReferenceText() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReferenceTextfound() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReferenceTextselected() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefreshEditFormWithSelect() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefreshEditFormWithSelectDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Refrig() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Refrigeration() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Refrigeration1() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefrigerationCapacity() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefrigerationCOP() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefrigerationCOPDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefrigerationNotFound() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Refuge3() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBay() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayCoverageDistance() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayCoverageDistanceDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayIcon_2024_512() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayName() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayNameTooltip() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayOff_2024_5121() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayPresent() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBays() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayTooltip() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayWorkerCapacity() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RefugeBayWorkerCapacityTooltip() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegenerativeThermalOxidizer() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegenerativeThermalOxidizerEfficiency() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegenerativeThermalOxidizerEfficiencyDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegenerativeThermalOxidizerMaximumCH4Concentration() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegenerativeThermalOxidizerMaximumCH4ConcentrationDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegenerativeThermalOxidizerMinimumCH4Concentration() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegenerativeThermalOxidizerMinimumCH4ConcentrationDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Regulator() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorClosed_2024_512() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorDetectedSwitchingToRegulatorOpeningAdjustment() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorIcon_2024_512() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property regulatoricon16() As System.Drawing.Icon
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorIcon32() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorIcon48() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorLoad() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorLosses() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorNotSuitable() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorOpen_2024_512() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorOpenHalf_2024_512() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorOpenHigh_2024_512() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorOpening() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RegulatorOpenLow_2024_512() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property Regulators() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Relative() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RelativeDuctStaticPressure() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RelativeHumidity() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RelativeStandardError() As String
            Get
            End Get
        End Property

        Public ReadOnly Property relativeToSeaLevel() As String
            Get
            End Get
        End Property

        Public ReadOnly Property relativeToSurfaceDatum() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReleaseDelay() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReleasePeriod() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReleasingNetworkLicense() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RelockingStage() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RelockStageAfterChangingStage() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RelockStageAfterStageChange() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RelockStageAfterStageChangeDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property REMOTENETWORK() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RemoveController() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Removed() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RemoveFanController() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RemoveFanFromAirway() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RemoveLinkToMasterTemplateFile() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RemoveMappedSensors() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RemoveQuestionLabel() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RemoveRedundantBulkheads() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RemovingTheMasterFileLink() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Rename() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RenameReference() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RenameStage() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RenameView() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Rendering() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RenderingDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RENTAL_12MONTHS() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RENTAL_3MONTHS() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RENTAL_6MONTHS() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReplaceKeyAndPressOKWhenReady() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Report() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReportedFanOperatingCostWillNotBeCorrectIfTheSettings() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReportFresh() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ReportSmoke() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RequiredFieldsEmpty() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RequireFlowCantBeAchieved() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RESEARCH() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResequenceNetwork() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResetDefaultFans_Ducts() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RESETME() As String
            Get
            End Get
        End Property

        Public ReadOnly Property RESETMEDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResetModel() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResetModelAndTryAgain() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResetModelRockPresetsMessage1() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResetModelRockPresetsMessage2() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResetModelRockPresetsMessage3() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResetModelRockPresetsMessage4() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResetSettingsFile() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResidualHeat() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResidualHeatDescription() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResimulateToUpdateErrorBox() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Resistance() As String
            Get
            End Get
        End Property

        Public ReadOnly Property Resistance_2024_512() As System.Drawing.Bitmap
            Get
            End Get
        End Property

        Public ReadOnly Property ResistanceForAirway() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResistanceForAirwayWallOnlyIgnoresRegulatorsAndShockLosses() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResistanceForAirwayWallPerUnitLengthOnlyIgnoresRegulatorsAndShockLosses() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResistanceLimit() As String
            Get
            End Get
        End Property

        Public ReadOnly Property ResistancePerUnitLength() As String
            Get
            End Get
        End Property

    End Module

End Namespace
