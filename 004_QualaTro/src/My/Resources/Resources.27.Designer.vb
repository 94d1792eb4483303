Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property UnitImperialMassFlowSmall() As String
            Get
                Return ResourceManager.GetString("UnitImperialMassFlowSmall", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitKataTemp() As String
            Get
                Return ResourceManager.GetString("UnitKataTemp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLargePressure() As String
            Get
                Return ResourceManager.GetString("UnitLargePressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property unitLargePressureBaroImp() As String
            Get
                Return ResourceManager.GetString("unitLargePressureBaroImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLargePressureImp() As String
            Get
                Return ResourceManager.GetString("UnitLargePressureImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLength() As String
            Get
                Return ResourceManager.GetString("UnitLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLengthCost() As String
            Get
                Return ResourceManager.GetString("UnitLengthCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLengthCost1() As String
            Get
                Return ResourceManager.GetString("UnitLengthCost1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLengthCostImp() As String
            Get
                Return ResourceManager.GetString("UnitLengthCostImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLengthCostImp1() As String
            Get
                Return ResourceManager.GetString("UnitLengthCostImp1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLengthImp() As String
            Get
                Return ResourceManager.GetString("UnitLengthImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLengthPerMonth() As String
            Get
                Return ResourceManager.GetString("UnitLengthPerMonth", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLengthPerMonthImp() As String
            Get
                Return ResourceManager.GetString("UnitLengthPerMonthImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLinearEmission() As String
            Get
                Return ResourceManager.GetString("UnitLinearEmission", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitLinearEmissionImp() As String
            Get
                Return ResourceManager.GetString("UnitLinearEmissionImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitM2() As String
            Get
                Return ResourceManager.GetString("UnitM2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitM21() As String
            Get
                Return ResourceManager.GetString("UnitM21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMass() As String
            Get
                Return ResourceManager.GetString("UnitMass", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMassFlow() As String
            Get
                Return ResourceManager.GetString("UnitMassFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property unitMassFlowImp() As String
            Get
                Return ResourceManager.GetString("unitMassFlowImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMassFlowSmall() As String
            Get
                Return ResourceManager.GetString("UnitMassFlowSmall", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMassImp() As String
            Get
                Return ResourceManager.GetString("UnitMassImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMicrogramPerSecond() As String
            Get
                Return ResourceManager.GetString("UnitMicrogramPerSecond", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMilliLength() As String
            Get
                Return ResourceManager.GetString("UnitMilliLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMoistureContent() As String
            Get
                Return ResourceManager.GetString("UnitMoistureContent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMoistureContentIMP() As String
            Get
                Return ResourceManager.GetString("UnitMoistureContentIMP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMoistureEmission() As String
            Get
                Return ResourceManager.GetString("UnitMoistureEmission", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMoistureEmissionImp() As String
            Get
                Return ResourceManager.GetString("UnitMoistureEmissionImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitMoistureFlow() As String
            Get
                Return ResourceManager.GetString("UnitMoistureFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitNames() As String
            Get
                Return ResourceManager.GetString("UnitNames", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitNewtons() As String
            Get
                Return ResourceManager.GetString("UnitNewtons", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitParticleSize() As String
            Get
                Return ResourceManager.GetString("UnitParticleSize", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPercentage() As String
            Get
                Return ResourceManager.GetString("UnitPercentage", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPercentage1() As String
            Get
                Return ResourceManager.GetString("UnitPercentage1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPower() As String
            Get
                Return ResourceManager.GetString("UnitPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPower1() As String
            Get
                Return ResourceManager.GetString("UnitPower1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPower2() As String
            Get
                Return ResourceManager.GetString("UnitPower2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPowerCostHr() As String
            Get
                Return ResourceManager.GetString("UnitPowerCostHr", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPowerCostHr1() As String
            Get
                Return ResourceManager.GetString("UnitPowerCostHr1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPowerImp() As String
            Get
                Return ResourceManager.GetString("UnitPowerImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPressureLength() As String
            Get
                Return ResourceManager.GetString("UnitPressureLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitPressureLengthImp() As String
            Get
                Return ResourceManager.GetString("UnitPressureLengthImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitProduction() As String
            Get
                Return ResourceManager.GetString("UnitProduction", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitProduction2() As String
            Get
                Return ResourceManager.GetString("UnitProduction2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitProduction2Imp() As String
            Get
                Return ResourceManager.GetString("UnitProduction2Imp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitProductionImp() As String
            Get
                Return ResourceManager.GetString("UnitProductionImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitProgeny() As String
            Get
                Return ResourceManager.GetString("UnitProgeny", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitProgenyImp() As String
            Get
                Return ResourceManager.GetString("UnitProgenyImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitQuantityPerPower() As String
            Get
                Return ResourceManager.GetString("UnitQuantityPerPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitQuantityPerPowerImp() As String
            Get
                Return ResourceManager.GetString("UnitQuantityPerPowerImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRadonConc() As String
            Get
                Return ResourceManager.GetString("UnitRadonConc", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRadonConcImp() As String
            Get
                Return ResourceManager.GetString("UnitRadonConcImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRadonConcm3() As String
            Get
                Return ResourceManager.GetString("UnitRadonConcm3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRadonExhalation() As String
            Get
                Return ResourceManager.GetString("UnitRadonExhalation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRadonExhalationImp() As String
            Get
                Return ResourceManager.GetString("UnitRadonExhalationImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRadonFlow() As String
            Get
                Return ResourceManager.GetString("UnitRadonFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRadonFlowImp() As String
            Get
                Return ResourceManager.GetString("UnitRadonFlowImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitResistance() As String
            Get
                Return ResourceManager.GetString("UnitResistance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitResistanceImp() As String
            Get
                Return ResourceManager.GetString("UnitResistanceImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitResistanceLength() As String
            Get
                Return ResourceManager.GetString("UnitResistanceLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitResistanceLengthIMP() As String
            Get
                Return ResourceManager.GetString("UnitResistanceLengthIMP", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRockHeat() As String
            Get
                Return ResourceManager.GetString("UnitRockHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRockHeatImp() As String
            Get
                Return ResourceManager.GetString("UnitRockHeatImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitRockHeatImp1() As String
            Get
                Return ResourceManager.GetString("UnitRockHeatImp1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Units() As String
            Get
                Return ResourceManager.GetString("Units", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitSetting() As String
            Get
                Return ResourceManager.GetString("UnitSetting", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitSettings() As String
            Get
                Return ResourceManager.GetString("UnitSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitsGrainsPerSecond() As String
            Get
                Return ResourceManager.GetString("UnitsGrainsPerSecond", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitsGramsPerSecond() As String
            Get
                Return ResourceManager.GetString("UnitsGramsPerSecond", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitSmallPressure() As String
            Get
                Return ResourceManager.GetString("UnitSmallPressure", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitsScaledBy() As String
            Get
                Return ResourceManager.GetString("UnitsScaledBy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitsSmallPressureImp() As String
            Get
                Return ResourceManager.GetString("UnitsSmallPressureImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitStrataHeat() As String
            Get
                Return ResourceManager.GetString("UnitStrataHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitStrataHeat1() As String
            Get
                Return ResourceManager.GetString("UnitStrataHeat1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitTemp() As String
            Get
                Return ResourceManager.GetString("UnitTemp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitTempImp() As String
            Get
                Return ResourceManager.GetString("UnitTempImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitThermalConductivity() As String
            Get
                Return ResourceManager.GetString("UnitThermalConductivity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitThermalConductivityImp() As String
            Get
                Return ResourceManager.GetString("UnitThermalConductivityImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitThermalDiffusivity() As String
            Get
                Return ResourceManager.GetString("UnitThermalDiffusivity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitThermalDiffusivity1() As String
            Get
                Return ResourceManager.GetString("UnitThermalDiffusivity1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitThermalDiffusivityImp() As String
            Get
                Return ResourceManager.GetString("UnitThermalDiffusivityImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitThermalDiffusivityImp1() As String
            Get
                Return ResourceManager.GetString("UnitThermalDiffusivityImp1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitTonnesPerYear() As String
            Get
                Return ResourceManager.GetString("UnitTonnesPerYear", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitTonnesPerYearPerLength() As String
            Get
                Return ResourceManager.GetString("UnitTonnesPerYearPerLength", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitTWLCooling() As String
            Get
                Return ResourceManager.GetString("UnitTWLCooling", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitType() As String
            Get
                Return ResourceManager.GetString("UnitType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitTypeDescription() As String
            Get
                Return ResourceManager.GetString("UnitTypeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitVelocity() As String
            Get
                Return ResourceManager.GetString("UnitVelocity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitVelocityImp() As String
            Get
                Return ResourceManager.GetString("UnitVelocityImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitVolume() As String
            Get
                Return ResourceManager.GetString("UnitVolume", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitVolumeImp() As String
            Get
                Return ResourceManager.GetString("UnitVolumeImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitWaterFlow() As String
            Get
                Return ResourceManager.GetString("UnitWaterFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnitWaterFlowImp() As String
            Get
                Return ResourceManager.GetString("UnitWaterFlowImp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UNIVERSITY() As String
            Get
                Return ResourceManager.GetString("UNIVERSITY", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UNIVERSITYLTD() As String
            Get
                Return ResourceManager.GetString("UNIVERSITYLTD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Unknown() As String
            Get
                Return ResourceManager.GetString("Unknown", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Unlinked() As String
            Get
                Return ResourceManager.GetString("Unlinked", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnlockTheStageToUseApplyToSpecificStages() As String
            Get
                Return ResourceManager.GetString("UnlockTheStageToUseApplyToSpecificStages", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Unmeshedairways() As String
            Get
                Return ResourceManager.GetString("Unmeshedairways", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnmeshedAirwaysNotFound() As String
            Get
                Return ResourceManager.GetString("UnmeshedAirwaysNotFound", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property unpairedAirToAirHeatExchanger() As String
            Get
                Return ResourceManager.GetString("unpairedAirToAirHeatExchanger", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnrecognisedDataFormatPleaseReEnter() As String
            Get
                Return ResourceManager.GetString("UnrecognisedDataFormatPleaseReEnter", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnresolvedPressureOrFlowDetectedInAirway() As String
            Get
                Return ResourceManager.GetString("UnresolvedPressureOrFlowDetectedInAirway", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Untitled() As String
            Get
                Return ResourceManager.GetString("Untitled", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UnusedFansInTheDatabaseWereAddedToo() As String
            Get
                Return ResourceManager.GetString("UnusedFansInTheDatabaseWereAddedToo", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UpArrowColour() As String
            Get
                Return ResourceManager.GetString("UpArrowColour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UpArrowColourDescription() As String
            Get
                Return ResourceManager.GetString("UpArrowColourDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UpdateAvailable() As String
            Get
                Return ResourceManager.GetString("UpdateAvailable", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UpdateGraph() As String
            Get
                Return ResourceManager.GetString("UpdateGraph", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UpdateMineCostSettings() As String
            Get
                Return ResourceManager.GetString("UpdateMineCostSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UpdateSelectedAIrwaysInTrack() As String
            Get
                Return ResourceManager.GetString("UpdateSelectedAIrwaysInTrack", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UpdateToPrevious() As String
            Get
                Return ResourceManager.GetString("UpdateToPrevious", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Updating() As String
            Get
                Return ResourceManager.GetString("Updating", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UpperLimit() As String
            Get
                Return ResourceManager.GetString("UpperLimit", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property USBKeyIsMissing() As String
            Get
                Return ResourceManager.GetString("USBKeyIsMissing", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Use3DMouse() As String
            Get
                Return ResourceManager.GetString("Use3DMouse", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Use3DMouseDescription() As String
            Get
                Return ResourceManager.GetString("Use3DMouseDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseActivityTrackTool() As String
            Get
                Return ResourceManager.GetString("UseActivityTrackTool", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseCloneOptionsToChangeWhichAttributesToApply() As String
            Get
                Return ResourceManager.GetString("UseCloneOptionsToChangeWhichAttributesToApply", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseDescriptiveName() As String
            Get
                Return ResourceManager.GetString("UseDescriptiveName", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseDescriptiveNameDescription() As String
            Get
                Return ResourceManager.GetString("UseDescriptiveNameDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseFastText() As String
            Get
                Return ResourceManager.GetString("UseFastText", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseFastTextDescription() As String
            Get
                Return ResourceManager.GetString("UseFastTextDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseGasDensities() As String
            Get
                Return ResourceManager.GetString("UseGasDensities", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseGasDensitiesDescription() As String
            Get
                Return ResourceManager.GetString("UseGasDensitiesDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property useGradientSolver() As String
            Get
                Return ResourceManager.GetString("useGradientSolver", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property useGradientSolverDescription() As String
            Get
                Return ResourceManager.GetString("useGradientSolverDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseHeatCalculator() As String
            Get
                Return ResourceManager.GetString("UseHeatCalculator", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseHeatEffectivenessCalculator() As String
            Get
                Return ResourceManager.GetString("UseHeatEffectivenessCalculator", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseInjectionRate() As String
            Get
                Return ResourceManager.GetString("UseInjectionRate", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseIsentropicCompressionForCavingBlast() As String
            Get
                Return ResourceManager.GetString("UseIsentropicCompressionForCavingBlast", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseIsentropicCompressionForCavingBlastDescription() As String
            Get
                Return ResourceManager.GetString("UseIsentropicCompressionForCavingBlastDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseLinearEmission() As String
            Get
                Return ResourceManager.GetString("UseLinearEmission", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseMassFlow() As String
            Get
                Return ResourceManager.GetString("UseMassFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseMassFlowDescription() As String
            Get
                Return ResourceManager.GetString("UseMassFlowDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseMultiGoalSeek() As String
            Get
                Return ResourceManager.GetString("UseMultiGoalSeek", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseMultiGoalSeekDescription() As String
            Get
                Return ResourceManager.GetString("UseMultiGoalSeekDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseNVPressures() As String
            Get
                Return ResourceManager.GetString("UseNVPressures", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseNVPressuresDescription() As String
            Get
                Return ResourceManager.GetString("UseNVPressuresDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseOldEditPropertiesDisplay() As String
            Get
                Return ResourceManager.GetString("UseOldEditPropertiesDisplay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseOldEditPropertiesDisplayDescription() As String
            Get
                Return ResourceManager.GetString("UseOldEditPropertiesDisplayDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UserDayNightSettings() As String
            Get
                Return ResourceManager.GetString("UserDayNightSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseRoughness() As String
            Get
                Return ResourceManager.GetString("UseRoughness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseRoughnessDescription() As String
            Get
                Return ResourceManager.GetString("UseRoughnessDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UserSeasonalSettings() As String
            Get
                Return ResourceManager.GetString("UserSeasonalSettings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseRussianStandard() As String
            Get
                Return ResourceManager.GetString("UseRussianStandard", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseRussianStandardDescription() As String
            Get
                Return ResourceManager.GetString("UseRussianStandardDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseStandardEnvironmentTemperatureVariance() As String
            Get
                Return ResourceManager.GetString("UseStandardEnvironmentTemperatureVariance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseTheDiagnosticToolsUnderTheHelpMenuToFindMoreInformationAboutYourComputerSystem() As String
            Get
                Return ResourceManager.GetString("UseTheDiagnosticToolsUnderTheHelpMenuToFindMoreInformationAboutYourComp" & _
                        "uterSystem", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseTheErrorBoxToFindTheAirwaysWhereTheMaximumErrorIsOccurring() As String
            Get
                Return ResourceManager.GetString("UseTheErrorBoxToFindTheAirwaysWhereTheMaximumErrorIsOccurring", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseThisCombustionProduct() As String
            Get
                Return ResourceManager.GetString("UseThisCombustionProduct", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Usethispreset() As String
            Get
                Return ResourceManager.GetString("Usethispreset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property UseWetnessFractionNonSplitMethod() As String
            Get
                Return ResourceManager.GetString("UseWetnessFractionNonSplitMethod", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
