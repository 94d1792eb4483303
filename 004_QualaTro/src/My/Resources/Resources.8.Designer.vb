Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property DuctThickness() As String
            Get
                Return ResourceManager.GetString("DuctThickness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctTypes() As String
            Get
                Return ResourceManager.GetString("DuctTypes", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuctWillBeHiddenInsideTheAirwayIncreaseTheOffsets() As String
            Get
                Return ResourceManager.GetString("DuctWillBeHiddenInsideTheAirwayIncreaseTheOffsets", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuplicateAirways() As String
            Get
                Return ResourceManager.GetString("DuplicateAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuplicateAirwaysExistWouldYouLikeToDeleteTheDuplicateAirways() As String
            Get
                Return ResourceManager.GetString("DuplicateAirwaysExistWouldYouLikeToDeleteTheDuplicateAirways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuplicateAirwaysNotFound() As String
            Get
                Return ResourceManager.GetString("DuplicateAirwaysNotFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuplicateLayersBeingImported() As String
            Get
                Return ResourceManager.GetString("DuplicateLayersBeingImported", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Duplicates() As String
            Get
                Return ResourceManager.GetString("Duplicates", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuplicatesElementsFound() As String
            Get
                Return ResourceManager.GetString("DuplicatesElementsFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuplicateSensorNames() As String
            Get
                Return ResourceManager.GetString("DuplicateSensorNames", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DuplicateViewName() As String
            Get
                Return ResourceManager.GetString("DuplicateViewName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Dust() As String
            Get
                Return ResourceManager.GetString("Dust", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustConcentration() As String
            Get
                Return ResourceManager.GetString("DustConcentration", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustDensity() As String
            Get
                Return ResourceManager.GetString("DustDensity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustDensityDescription() As String
            Get
                Return ResourceManager.GetString("DustDensityDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustFilterIconT_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("DustFilterIconT_2024_512", resourceCulture)
                Return CType(obj1, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property DustInjection() As String
            Get
                Return ResourceManager.GetString("DustInjection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustInjectionToolTip() As String
            Get
                Return ResourceManager.GetString("DustInjectionToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustMassInjection() As String
            Get
                Return ResourceManager.GetString("DustMassInjection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustMassInjectionToolTip() As String
            Get
                Return ResourceManager.GetString("DustMassInjectionToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustMethod() As String
            Get
                Return ResourceManager.GetString("DustMethod", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustProfile() As String
            Get
                Return ResourceManager.GetString("DustProfile", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustProfileEditor() As String
            Get
                Return ResourceManager.GetString("DustProfileEditor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustProfileResults() As String
            Get
                Return ResourceManager.GetString("DustProfileResults", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustSimulation() As String
            Get
                Return ResourceManager.GetString("DustSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustSize() As String
            Get
                Return ResourceManager.GetString("DustSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustSizeDescription() As String
            Get
                Return ResourceManager.GetString("DustSizeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustSource() As String
            Get
                Return ResourceManager.GetString("DustSource", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustSourceTotal() As String
            Get
                Return ResourceManager.GetString("DustSourceTotal", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustToolTip() As String
            Get
                Return ResourceManager.GetString("DustToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustTotal() As String
            Get
                Return ResourceManager.GetString("DustTotal", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DustVolumeInjection() As String
            Get
                Return ResourceManager.GetString("DustVolumeInjection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DutyCycleFactor() As String
            Get
                Return ResourceManager.GetString("DutyCycleFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DXFImport() As String
            Get
                Return ResourceManager.GetString("DXFImport", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Dynamic() As String
            Get
                Return ResourceManager.GetString("Dynamic", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicAirAllowableError() As String
            Get
                Return ResourceManager.GetString("DynamicAirAllowableError", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicAirAllowableErrorDescription() As String
            Get
                Return ResourceManager.GetString("DynamicAirAllowableErrorDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicAirMaxIterations() As String
            Get
                Return ResourceManager.GetString("DynamicAirMaxIterations", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicAirMaxIterationsDescription() As String
            Get
                Return ResourceManager.GetString("DynamicAirMaxIterationsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicBehaviour() As String
            Get
                Return ResourceManager.GetString("DynamicBehaviour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicContaminantExpAmount() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantExpAmount", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicContaminantExpAmountDescription() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantExpAmountDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicContaminantExplosiveFillFactor() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantExplosiveFillFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicContaminantExplosiveFillFactorDescription() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantExplosiveFillFactorDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicContaminantSimulation() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicContaminantThreshHold() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantThreshHold", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicContaminantThreshHoldDescription() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantThreshHoldDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicContaminantType() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicDiffusion() As String
            Get
                Return ResourceManager.GetString("DynamicDiffusion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicDiffusionDescription() As String
            Get
                Return ResourceManager.GetString("DynamicDiffusionDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicDispersionRateDescription() As String
            Get
                Return ResourceManager.GetString("DynamicDispersionRateDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicDispersionTime() As String
            Get
                Return ResourceManager.GetString("DynamicDispersionTime", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicDispersionTimeDescription() As String
            Get
                Return ResourceManager.GetString("DynamicDispersionTimeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicEvent() As String
            Get
                Return ResourceManager.GetString("DynamicEvent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicEvent_Off() As String
            Get
                Return ResourceManager.GetString("DynamicEvent_Off", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicEventSimulationHasNotBeenRunYet() As String
            Get
                Return ResourceManager.GetString("DynamicEventSimulationHasNotBeenRunYet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicExplosives() As String
            Get
                Return ResourceManager.GetString("DynamicExplosives", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicPause() As String
            Get
                Return ResourceManager.GetString("DynamicPause", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicPauseDescription() As String
            Get
                Return ResourceManager.GetString("DynamicPauseDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicScreenUpdateDescription() As String
            Get
                Return ResourceManager.GetString("DynamicScreenUpdateDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicScriptSensor() As String
            Get
                Return ResourceManager.GetString("DynamicScriptSensor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicScriptsVentLog() As String
            Get
                Return ResourceManager.GetString("DynamicScriptsVentLog", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicSimClosePrompt() As String
            Get
                Return ResourceManager.GetString("DynamicSimClosePrompt", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicSimContinueLiveMsg() As String
            Get
                Return ResourceManager.GetString("DynamicSimContinueLiveMsg", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicSimContinueLiveTitle() As String
            Get
                Return ResourceManager.GetString("DynamicSimContinueLiveTitle", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicSimInterval() As String
            Get
                Return ResourceManager.GetString("DynamicSimInterval", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicSimIntervalDescription() As String
            Get
                Return ResourceManager.GetString("DynamicSimIntervalDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicSimPeriodDescription() As String
            Get
                Return ResourceManager.GetString("DynamicSimPeriodDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DynamicSimTimeDescription() As String
            Get
                Return ResourceManager.GetString("DynamicSimTimeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property E() As String
            Get
                Return ResourceManager.GetString("E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EastArrowColour() As String
            Get
                Return ResourceManager.GetString("EastArrowColour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EastArrowColourDescription() As String
            Get
                Return ResourceManager.GetString("EastArrowColourDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Easting() As String
            Get
                Return ResourceManager.GetString("Easting", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EastingOrientation() As String
            Get
                Return ResourceManager.GetString("EastingOrientation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EastingOrientationDescription() As String
            Get
                Return ResourceManager.GetString("EastingOrientationDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EditDidNotCompletePleaseTryAgain() As String
            Get
                Return ResourceManager.GetString("EditDidNotCompletePleaseTryAgain", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EditImage() As String
            Get
                Return ResourceManager.GetString("EditImage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EditImage1() As String
            Get
                Return ResourceManager.GetString("EditImage1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EditImage2() As String
            Get
                Return ResourceManager.GetString("EditImage2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EDITQUESTION() As String
            Get
                Return ResourceManager.GetString("EDITQUESTION", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EditString() As String
            Get
                Return ResourceManager.GetString("EditString", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EditSuccessful() As String
            Get
                Return ResourceManager.GetString("EditSuccessful", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EditVentlogStation() As String
            Get
                Return ResourceManager.GetString("EditVentlogStation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EducationalUseOnly() As String
            Get
                Return ResourceManager.GetString("EducationalUseOnly", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EFF() As String
            Get
                Return ResourceManager.GetString("EFF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EffCO() As String
            Get
                Return ResourceManager.GetString("EffCO", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EffContam() As String
            Get
                Return ResourceManager.GetString("EffContam", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EffDPM() As String
            Get
                Return ResourceManager.GetString("EffDPM", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EffDust() As String
            Get
                Return ResourceManager.GetString("EffDust", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EffectiveTemperature() As String
            Get
                Return ResourceManager.GetString("EffectiveTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EffectiveTemperatureTablesMissing() As String
            Get
                Return ResourceManager.GetString("EffectiveTemperatureTablesMissing", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EffGas() As String
            Get
                Return ResourceManager.GetString("EffGas", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EffNOx() As String
            Get
                Return ResourceManager.GetString("EffNOx", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Electric() As String
            Get
                Return ResourceManager.GetString("Electric", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricalInput() As String
            Get
                Return ResourceManager.GetString("ElectricalInput", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricalPowerCarbonIntensity() As String
            Get
                Return ResourceManager.GetString("ElectricalPowerCarbonIntensity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricalPowerCarbonIntensityDescription() As String
            Get
                Return ResourceManager.GetString("ElectricalPowerCarbonIntensityDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricalPowerIntoVentSystem() As String
            Get
                Return ResourceManager.GetString("ElectricalPowerIntoVentSystem", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Electricity() As String
            Get
                Return ResourceManager.GetString("Electricity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricVehicle() As String
            Get
                Return ResourceManager.GetString("ElectricVehicle", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricVehicleEfficiency() As String
            Get
                Return ResourceManager.GetString("ElectricVehicleEfficiency", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricVehicleEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("ElectricVehicleEfficiencyDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricVehicleLatentHeatFactor() As String
            Get
                Return ResourceManager.GetString("ElectricVehicleLatentHeatFactor", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricVehicleLatentHeatFactorDescription() As String
            Get
                Return ResourceManager.GetString("ElectricVehicleLatentHeatFactorDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricVehiclePower() As String
            Get
                Return ResourceManager.GetString("ElectricVehiclePower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElectricVehicles() As String
            Get
                Return ResourceManager.GetString("ElectricVehicles", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Elevation() As String
            Get
                Return ResourceManager.GetString("Elevation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElevationOrientation() As String
            Get
                Return ResourceManager.GetString("ElevationOrientation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElevationOrientationDescription() As String
            Get
                Return ResourceManager.GetString("ElevationOrientationDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ElevationWarning() As String
            Get
                Return ResourceManager.GetString("ElevationWarning", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EmergencyEscapeOptions() As String
            Get
                Return ResourceManager.GetString("EmergencyEscapeOptions", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EndFire() As String
            Get
                Return ResourceManager.GetString("EndFire", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EndingSimulation() As String
            Get
                Return ResourceManager.GetString("EndingSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EndOfAuditReachedDoYouWantToShowSummmary() As String
            Get
                Return ResourceManager.GetString("EndOfAuditReachedDoYouWantToShowSummmary", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EndOfStageList() As String
            Get
                Return ResourceManager.GetString("EndOfStageList", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Energy() As String
            Get
                Return ResourceManager.GetString("Energy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnergyFlow() As String
            Get
                Return ResourceManager.GetString("EnergyFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnergyFlow1() As String
            Get
                Return ResourceManager.GetString("EnergyFlow1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnergyFlowOfEnthalpy() As String
            Get
                Return ResourceManager.GetString("EnergyFlowOfEnthalpy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnergyLosses() As String
            Get
                Return ResourceManager.GetString("EnergyLosses", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnergySummary() As String
            Get
                Return ResourceManager.GetString("EnergySummary", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnforceFanPressureCurveMethod() As String
            Get
                Return ResourceManager.GetString("EnforceFanPressureCurveMethod", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnforceFanPressureCurveMethodDescription() As String
            Get
                Return ResourceManager.GetString("EnforceFanPressureCurveMethodDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnforceStaticPressureCurves() As String
            Get
                Return ResourceManager.GetString("EnforceStaticPressureCurves", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnforceStaticPressureFanCurveErrorMessage() As String
            Get
                Return ResourceManager.GetString("EnforceStaticPressureFanCurveErrorMessage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnforceTotalPressureCurves() As String
            Get
                Return ResourceManager.GetString("EnforceTotalPressureCurves", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnforceTotalPressureFanCurveErrorMessage() As String
            Get
                Return ResourceManager.GetString("EnforceTotalPressureFanCurveErrorMessage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EngineLocation() As String
            Get
                Return ResourceManager.GetString("EngineLocation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnginePower() As String
            Get
                Return ResourceManager.GetString("EnginePower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnhancedMetaFormat() As String
            Get
                Return ResourceManager.GetString("EnhancedMetaFormat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureAirwaysAreSizedCorrectlyToGiveOptimalCapitalAnd() As String
            Get
                Return ResourceManager.GetString("EnsureAirwaysAreSizedCorrectlyToGiveOptimalCapitalAnd", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureAirwaysTravellingToSurfaceAreSetWithASURFACEConnection() As String
            Get
                Return ResourceManager.GetString("EnsureAirwaysTravellingToSurfaceAreSetWithASURFACEConnection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureCommonMineHeatSourcesSuchAsMachineryArePresent() As String
            Get
                Return ResourceManager.GetString("EnsureCommonMineHeatSourcesSuchAsMachineryArePresent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureDuctSizeIsCorrect() As String
            Get
                Return ResourceManager.GetString("EnsureDuctSizeIsCorrect", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureFrictionFactorsAreCorrectForTheTypeOfDuctUsed() As String
            Get
                Return ResourceManager.GetString("EnsureFrictionFactorsAreCorrectForTheTypeOfDuctUsed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureLeakageIsReasonableForTheTypeOfConditionOfDuct() As String
            Get
                Return ResourceManager.GetString("EnsureLeakageIsReasonableForTheTypeOfConditionOfDuct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureLengthsAreConsistentWithActualLengthsBewareOf() As String
            Get
                Return ResourceManager.GetString("EnsureLengthsAreConsistentWithActualLengthsBewareOf", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsurePrimaryVentilationShaftsAreCorrectlySizedForThe() As String
            Get
                Return ResourceManager.GetString("EnsurePrimaryVentilationShaftsAreCorrectlySizedForThe", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureTheInternalShaftsAreCorrectlySizedForTheRequired() As String
            Get
                Return ResourceManager.GetString("EnsureTheInternalShaftsAreCorrectlySizedForTheRequired", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureTheMainAirflowCarryingHorizontalAirwaysAreCorrectly() As String
            Get
                Return ResourceManager.GetString("EnsureTheMainAirflowCarryingHorizontalAirwaysAreCorrectly", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureTheModelSimulatesCorrectlyWithoutErrors() As String
            Get
                Return ResourceManager.GetString("EnsureTheModelSimulatesCorrectlyWithoutErrors", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureValidDataConnectionsAreAvailable() As String
            Get
                Return ResourceManager.GetString("EnsureValidDataConnectionsAreAvailable", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnsureVentsimIsConnectedToAVentlogDatabase() As String
            Get
                Return ResourceManager.GetString("EnsureVentsimIsConnectedToAVentlogDatabase", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnterAge() As String
            Get
                Return ResourceManager.GetString("EnterAge", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnterAllOrPartOfTheHeatSourceName() As String
            Get
                Return ResourceManager.GetString("EnterAllOrPartOfTheHeatSourceName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnterANameForThisEvent() As String
            Get
                Return ResourceManager.GetString("EnterANameForThisEvent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnterANameForYourSavedView() As String
            Get
                Return ResourceManager.GetString("EnterANameForYourSavedView", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnterAngleOfRotation() As String
            Get
                Return ResourceManager.GetString("EnterAngleOfRotation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnterAPrefixForNames() As String
            Get
                Return ResourceManager.GetString("EnterAPrefixForNames", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property EnterAToleranceForProfileReduction() As String
            Get
                Return ResourceManager.GetString("EnterAToleranceForProfileReduction", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
