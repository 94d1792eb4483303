Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Public Module Resources
        
        Public ReadOnly Property ResistanceRequired() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Resistances() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ResistanceSum() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ResistanceTotal() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ResistanceTotalL() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ResistanceType() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ResistanceUnitLength() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ResistanceVentilationControlDevice() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ResistanceWall() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ResistanceWallL() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RespiratoryProtection() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestartingWillWipeAllYourUnsavedEntriesAndClearAnyCustom() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestartVentsimToApplyTheseNewSettings() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestoreDefaultFanDatabases() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestoreDefaults() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestoreModelCondition() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestoreOriginalModelCondition() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestoreOriginalModelConditionDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestrictedFixRequiresPressure() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestrictOnly() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RestrictOnlyTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RetainBackgroundColourTinting() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RetrievingDownloadInfo() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RetryNetworkLicenseConnection() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReverseBlade() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReverseBladeTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Reversed() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReversedAir() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReversedAirflowsNotFound() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReversedAirwaysWithAResistanceSpecificationNotFound() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReversedFixedDirection() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReverseDirectionWarningsNotSetInTheDefaultSettings() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReverseFlow() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReverseFlowFactor() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReversePressureFactor() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property reverseRotation() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReversingResistance() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReviewLabel() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ReynoldsNumber() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RHIn() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RHMoisture() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RHOut() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Rigid() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Rock() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockAge() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockAgeNegative() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockData() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockDensity() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockDensity_Optional() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockDensity_OptionalDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockDensity1() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockDensityDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockPerimeterOverride() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockPresetReset() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockProperties() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSpecificHeat() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSpecificHeatDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_AdvanceRateTonnesTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_AdvanceRateTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_AgeEntryTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_AgeExitTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_AirTempDTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_AirTempWTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_FixThresholdTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_VRTTemperature1Tooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_VRTTemperature2Tooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockSurface_WetnessFractionTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockTemperature() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockThermalConductivity() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockThermalConductivityDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockType() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockType_DiffusivityTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockTypePreset() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockWetnessFractionCannotBeLessThanZeroTotallyDry() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RockWetnessFractionCannotExceed1FullyWet() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property rollBackSplit() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Room() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoomActivity() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoomDuctOffset() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoomDuctOffsetDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoomMayBeHiddenDoYouWantToShowAllRooms() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Rooms() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoomsOverlap() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoomsUse() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RotateMessage() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Rotation() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RotationDampingAmount() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RotationDampingAmountDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RotationInertia() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RotationInertiaDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RotationTip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Roughness() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessAbsolute() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessDefault() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessDefaultDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessDefaultShaft() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessDefaultShaftDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessHydraulicDiameter() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property roughnessRatio() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessRelative() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessType() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RoughnessTypeDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Rubber() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RunAirSimulation() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RunHeatSimulationFirst() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RunInitialGasSimulation() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RunInitialGasSimulationDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RunOnStart() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RunSteadyStateSimulationBeforeDynamic() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RunSteadyStateSimulationBeforeDynamicDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RunTheRUNSUMMARYMenuOptionAndObserveTheHEATAUDITResult() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property RussianCaution() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Safety() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SafetyData() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SameDataBox() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SameName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SamePQSurvey() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SameStages() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Saturated() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveChanges2() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SavedViews() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveDynamicDataToFile() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveDynamicDataToFileDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveExcelSpreadsheet() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveFlywheelDataToFile() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveFlywheelDataToFileDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveNew() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveSpreadsheet() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SaveView() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ScaleGraphics() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ScaleModel() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ScaleReference() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ScaleText() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ScaleTextBox() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SchemaIsNotMappedCorrectly() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ScreenCaptures() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ScreenCapturesDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Script() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Scripts() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ScriptsWillBeProcessed() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SeaLevelParentheses() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SealFailed() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SealsHaveFailed() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SearchEllipse() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Searching() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SearchInternetforFans() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SearchIterations() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SearchIterationsDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property SearchLocallyforFans() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Seated() As String
            Get
                Return Nothing
            End Get
        End Property
    End Module
End Namespace
