Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property DieselAirSurplus() As String
            Get
                Return ResourceManager.GetString("DieselAirSurplus", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselCO2Yield() As String
            Get
                Return ResourceManager.GetString("DieselCO2Yield", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselCO2YieldDescription() As String
            Get
                Return ResourceManager.GetString("DieselCO2YieldDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselCOYield() As String
            Get
                Return ResourceManager.GetString("DieselCOYield", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselCOYieldDescription() As String
            Get
                Return ResourceManager.GetString("DieselCOYieldDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselDPM() As String
            Get
                Return ResourceManager.GetString("DieselDPM", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselEfficiency() As String
            Get
                Return ResourceManager.GetString("DieselEfficiency", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("DieselEfficiencyDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselEngine() As String
            Get
                Return ResourceManager.GetString("DieselEngine", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselFlowRequirement() As String
            Get
                Return ResourceManager.GetString("DieselFlowRequirement", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselFlowRequirementDescription() As String
            Get
                Return ResourceManager.GetString("DieselFlowRequirementDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselLinearHeat() As String
            Get
                Return ResourceManager.GetString("DieselLinearHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselLinearSources() As String
            Get
                Return ResourceManager.GetString("DieselLinearSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselLoadFactor() As String
            Get
                Return ResourceManager.GetString("DieselLoadFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselLoadFactorDescription() As String
            Get
                Return ResourceManager.GetString("DieselLoadFactorDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselNO2NOxRatio() As String
            Get
                Return ResourceManager.GetString("DieselNO2NOxRatio", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselNO2NOxRatioDescription() As String
            Get
                Return ResourceManager.GetString("DieselNO2NOxRatioDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselNOxYield() As String
            Get
                Return ResourceManager.GetString("DieselNOxYield", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselNOxYieldDescription() As String
            Get
                Return ResourceManager.GetString("DieselNOxYieldDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselO2Consumed() As String
            Get
                Return ResourceManager.GetString("DieselO2Consumed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselO2ConsumedDescription() As String
            Get
                Return ResourceManager.GetString("DieselO2ConsumedDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselParticleEmmisions() As String
            Get
                Return ResourceManager.GetString("DieselParticleEmmisions", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselParticleEmmisionsDescription() As String
            Get
                Return ResourceManager.GetString("DieselParticleEmmisionsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselParticulateConcentration() As String
            Get
                Return ResourceManager.GetString("DieselParticulateConcentration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselParticulateEmmision() As String
            Get
                Return ResourceManager.GetString("DieselParticulateEmmision", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselParticulates() As String
            Get
                Return ResourceManager.GetString("DieselParticulates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselPower() As String
            Get
                Return ResourceManager.GetString("DieselPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselSimulationInProgress() As String
            Get
                Return ResourceManager.GetString("DieselSimulationInProgress", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselSimulationSuccesful() As String
            Get
                Return ResourceManager.GetString("DieselSimulationSuccesful", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselSimulationSuccesfulWithWarnings() As String
            Get
                Return ResourceManager.GetString("DieselSimulationSuccesfulWithWarnings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DieselVehicles() As String
            Get
                Return ResourceManager.GetString("DieselVehicles", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Difference() As String
            Get
                Return ResourceManager.GetString("Difference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DifferenceHCGradient() As String
            Get
                Return ResourceManager.GetString("DifferenceHCGradient", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DifferenceInPressureComparedToSurface() As String
            Get
                Return ResourceManager.GetString("DifferenceInPressureComparedToSurface", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DifferenceShortened() As String
            Get
                Return ResourceManager.GetString("DifferenceShortened", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DifferentialPressure() As String
            Get
                Return ResourceManager.GetString("DifferentialPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DifferentialPressureDifference() As String
            Get
                Return ResourceManager.GetString("DifferentialPressureDifference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Diffuser() As String
            Get
                Return ResourceManager.GetString("Diffuser", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiffuserArea() As String
            Get
                Return ResourceManager.GetString("DiffuserArea", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiffuserAreaToolTip() As String
            Get
                Return ResourceManager.GetString("DiffuserAreaToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiffuserToolTip() As String
            Get
                Return ResourceManager.GetString("DiffuserToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Diffusivity() As String
            Get
                Return ResourceManager.GetString("Diffusivity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Direct() As String
            Get
                Return ResourceManager.GetString("Direct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DirectionConfidence() As String
            Get
                Return ResourceManager.GetString("DirectionConfidence", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DirectLightingBrightness() As String
            Get
                Return ResourceManager.GetString("DirectLightingBrightness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DirectLightingBrightnessDescription() As String
            Get
                Return ResourceManager.GetString("DirectLightingBrightnessDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DirectXGraphicsHardwareAppearsToBeIncompatible() As String
            Get
                Return ResourceManager.GetString("DirectXGraphicsHardwareAppearsToBeIncompatible", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DisableAutoSimulationOnAllModels() As String
            Get
                Return ResourceManager.GetString("DisableAutoSimulationOnAllModels", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DisableAutoSimulationOnAllModelsDescription() As String
            Get
                Return ResourceManager.GetString("DisableAutoSimulationOnAllModelsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DischargeArea() As String
            Get
                Return ResourceManager.GetString("DischargeArea", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DischargeDiameter() As String
            Get
                Return ResourceManager.GetString("DischargeDiameter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DischargeTemperature() As String
            Get
                Return ResourceManager.GetString("DischargeTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Disconnected() As String
            Get
                Return ResourceManager.GetString("Disconnected", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Discounted() As String
            Get
                Return ResourceManager.GetString("Discounted", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DispersionFactor() As String
            Get
                Return ResourceManager.GetString("DispersionFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DispersionRate() As String
            Get
                Return ResourceManager.GetString("DispersionRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DistanceFromStart() As String
            Get
                Return ResourceManager.GetString("DistanceFromStart", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DistanceHeading() As String
            Get
                Return ResourceManager.GetString("DistanceHeading", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DistanceSideWall() As String
            Get
                Return ResourceManager.GetString("DistanceSideWall", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DistanceToRefugeBay() As String
            Get
                Return ResourceManager.GetString("DistanceToRefugeBay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DistanceToSurface() As String
            Get
                Return ResourceManager.GetString("DistanceToSurface", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DistanceVertical() As String
            Get
                Return ResourceManager.GetString("DistanceVertical", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiurnalThermalFlywheel() As String
            Get
                Return ResourceManager.GetString("DiurnalThermalFlywheel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property doesNotReturnANumericValueSoCannotBeUsedInMathematicalOperations() As String
            Get
                Return ResourceManager.GetString("doesNotReturnANumericValueSoCannotBeUsedInMathematicalOperations", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Done() As String
            Get
                Return ResourceManager.GetString("Done", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoNotRemindMeAgain() As String
            Get
                Return ResourceManager.GetString("DoNotRemindMeAgain", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Door() As String
            Get
                Return ResourceManager.GetString("Door", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property doorIcon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("doorIcon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property

        Public ReadOnly Property Doors() As String
            Get
                Return ResourceManager.GetString("Doors", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoseCalculatedFrom() As String
            Get
                Return ResourceManager.GetString("DoseCalculatedFrom", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoseCalculatedFromDescription() As String
            Get
                Return ResourceManager.GetString("DoseCalculatedFromDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DosePerYear() As String
            Get
                Return ResourceManager.GetString("DosePerYear", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DottedLine() As String
            Get
                Return ResourceManager.GetString("DottedLine", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoubleClickListedAirwaysToSeeOptimisationRecommendations() As String
            Get
                Return ResourceManager.GetString("DoubleClickListedAirwaysToSeeOptimisationRecommendations", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DownloadingMibeviaFans() As String
            Get
                Return ResourceManager.GetString("DownloadingMibeviaFans", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DownloadingUpdateFile() As String
            Get
                Return ResourceManager.GetString("DownloadingUpdateFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DownloadNewVersion() As String
            Get
                Return ResourceManager.GetString("DownloadNewVersion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DownloadOldVersion() As String
            Get
                Return ResourceManager.GetString("DownloadOldVersion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouStillWantToEstimateRecirculationAmountsForEach() As String
            Get
                Return ResourceManager.GetString("DoYouStillWantToEstimateRecirculationAmountsForEach", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouStillWantToUpdateTheMasterFile() As String
            Get
                Return ResourceManager.GetString("DoYouStillWantToUpdateTheMasterFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWanttoActivateNow() As String
            Get
                Return ResourceManager.GetString("DoYouWanttoActivateNow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToAddThemToTheActivityTrack() As String
            Get
                Return ResourceManager.GetString("DoYouWantToAddThemToTheActivityTrack", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToAddThemToTheMessageBox() As String
            Get
                Return ResourceManager.GetString("DoYouWantToAddThemToTheMessageBox", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToApplyThisNewDefaultRefugeBayCapacityToAllExistingRefugeBays() As String
            Get
                Return ResourceManager.GetString("DoYouWantToApplyThisNewDefaultRefugeBayCapacityToAllExistingRefugeBays", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToClearAirwaysFromOtherStagesAsWell() As String
            Get
                Return ResourceManager.GetString("DoYouWantToClearAirwaysFromOtherStagesAsWell", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToClearAirwaysFromOtherStagesAsWellMessageBox() As String
            Get
                Return ResourceManager.GetString("DoYouWantToClearAirwaysFromOtherStagesAsWellMessageBox", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToContinueLoadingsFile() As String
            Get
                Return ResourceManager.GetString("DoYouWantToContinueLoadingsFile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToDeleteDuplicates() As String
            Get
                Return ResourceManager.GetString("DoYouWantToDeleteDuplicates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToDeleteNoStageConduits() As String
            Get
                Return ResourceManager.GetString("DoYouWantToDeleteNoStageConduits", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToMoveTheSensorToThisLccation() As String
            Get
                Return ResourceManager.GetString("DoYouWantToMoveTheSensorToThisLccation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToRemoveAllRecoveryFilesThisCANNOTBeUndone() As String
            Get
                Return ResourceManager.GetString("DoYouWantToRemoveAllRecoveryFilesThisCANNOTBeUndone", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToResetTheExistingData() As String
            Get
                Return ResourceManager.GetString("DoYouWantToResetTheExistingData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToSaveChanges() As String
            Get
                Return ResourceManager.GetString("DoYouWantToSaveChanges", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToSaveDynamicallyRecordedSimulationDataWith() As String
            Get
                Return ResourceManager.GetString("DoYouWantToSaveDynamicallyRecordedSimulationDataWith", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToSaveTheAnnualFlywheelSimulationData() As String
            Get
                Return ResourceManager.GetString("DoYouWantToSaveTheAnnualFlywheelSimulationData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToSetThisAsTheMaximumIconSizeAsWell() As String
            Get
                Return ResourceManager.GetString("DoYouWantToSetThisAsTheMaximumIconSizeAsWell", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToTakeTheLayersFromTheReference() As String
            Get
                Return ResourceManager.GetString("DoYouWantToTakeTheLayersFromTheReference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToTakeTheStageLayersFromTheReference() As String
            Get
                Return ResourceManager.GetString("DoYouWantToTakeTheStageLayersFromTheReference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToTryToCreateIt() As String
            Get
                Return ResourceManager.GetString("DoYouWantToTryToCreateIt", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantToUseTheCurrentSetTemperatures() As String
            Get
                Return ResourceManager.GetString("DoYouWantToUseTheCurrentSetTemperatures", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantVentsimToAutomaticallyAdjustTheSurfaceSettingToTheModelElevation() As String
            Get
                Return ResourceManager.GetString("DoYouWantVentsimToAutomaticallyAdjustTheSurfaceSettingToTheModelElevation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWantVentsimToTryAndDoThisNow() As String
            Get
                Return ResourceManager.GetString("DoYouWantVentsimToTryAndDoThisNow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DoYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("DoYouWishToProceed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DPM() As String
            Get
                Return ResourceManager.GetString("DPM", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DPMDynamicAverage() As String
            Get
                Return ResourceManager.GetString("DPMDynamicAverage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DPMDynamicMaximum() As String
            Get
                Return ResourceManager.GetString("DPMDynamicMaximum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DragCoefficient() As String
            Get
                Return ResourceManager.GetString("DragCoefficient", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawABoxAroundTheGraphRegionWithTheMouse() As String
            Get
                Return ResourceManager.GetString("DrawABoxAroundTheGraphRegionWithTheMouse", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawContinuous() As String
            Get
                Return ResourceManager.GetString("DrawContinuous", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawContinuousFreeform() As String
            Get
                Return ResourceManager.GetString("DrawContinuousFreeform", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawCoordinates() As String
            Get
                Return ResourceManager.GetString("DrawCoordinates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawDuctContinuous() As String
            Get
                Return ResourceManager.GetString("DrawDuctContinuous", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawDuctCoordinates() As String
            Get
                Return ResourceManager.GetString("DrawDuctCoordinates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawDuctGradient() As String
            Get
                Return ResourceManager.GetString("DrawDuctGradient", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawDuctSingle() As String
            Get
                Return ResourceManager.GetString("DrawDuctSingle", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawGradient() As String
            Get
                Return ResourceManager.GetString("DrawGradient", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawInitialGridDirection() As String
            Get
                Return ResourceManager.GetString("DrawInitialGridDirection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawInitialRampDirection() As String
            Get
                Return ResourceManager.GetString("DrawInitialRampDirection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrawSingle() As String
            Get
                Return ResourceManager.GetString("DrawSingle", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Drive() As String
            Get
                Return ResourceManager.GetString("Drive", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DriverInformation() As String
            Get
                Return ResourceManager.GetString("DriverInformation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Dry() As String
            Get
                Return ResourceManager.GetString("Dry", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DryAirGasBalance() As String
            Get
                Return ResourceManager.GetString("DryAirGasBalance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DryAirGasBalanceDescription() As String
            Get
                Return ResourceManager.GetString("DryAirGasBalanceDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DryBulbDifference() As String
            Get
                Return ResourceManager.GetString("DryBulbDifference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DryBulbMaximum() As String
            Get
                Return ResourceManager.GetString("DryBulbMaximum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DryBulbMaximumDescription() As String
            Get
                Return ResourceManager.GetString("DryBulbMaximumDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DryBulbMinimum() As String
            Get
                Return ResourceManager.GetString("DryBulbMinimum", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DryBulbMinimumDescription() As String
            Get
                Return ResourceManager.GetString("DryBulbMinimumDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DryBulbTemperature() As String
            Get
                Return ResourceManager.GetString("DryBulbTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Duct() As String
            Get
                Return ResourceManager.GetString("Duct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctAirwayHeatTransfer() As String
            Get
                Return ResourceManager.GetString("DuctAirwayHeatTransfer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctAirwayHeatTransferPerLength() As String
            Get
                Return ResourceManager.GetString("DuctAirwayHeatTransferPerLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctAlreadyExistsInThatPosition() As String
            Get
                Return ResourceManager.GetString("DuctAlreadyExistsInThatPosition", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctCalcDct() As String
            Get
                Return ResourceManager.GetString("DuctCalcDct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctCalcNegativePressure() As String
            Get
                Return ResourceManager.GetString("DuctCalcNegativePressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctDischargeFlow() As String
            Get
                Return ResourceManager.GetString("DuctDischargeFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctDischargeLength() As String
            Get
                Return ResourceManager.GetString("DuctDischargeLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctFanCurve() As String
            Get
                Return ResourceManager.GetString("DuctFanCurve", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctFrictionFactor() As String
            Get
                Return ResourceManager.GetString("DuctFrictionFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctFrictionFType() As String
            Get
                Return ResourceManager.GetString("DuctFrictionFType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctInletFlow() As String
            Get
                Return ResourceManager.GetString("DuctInletFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctInletStaticPressure() As String
            Get
                Return ResourceManager.GetString("DuctInletStaticPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctLength() As String
            Get
                Return ResourceManager.GetString("DuctLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctNames() As String
            Get
                Return ResourceManager.GetString("DuctNames", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctOutletFlow() As String
            Get
                Return ResourceManager.GetString("DuctOutletFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctProfiles() As String
            Get
                Return ResourceManager.GetString("DuctProfiles", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctResistance() As String
            Get
                Return ResourceManager.GetString("DuctResistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Ducts() As String
            Get
                Return ResourceManager.GetString("Ducts", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctSize() As String
            Get
                Return ResourceManager.GetString("DuctSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctThermalConductivity() As String
            Get
                Return ResourceManager.GetString("DuctThermalConductivity", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
