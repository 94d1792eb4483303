Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property Fuel1Portion() As String
            Get
                Return ResourceManager.GetString("Fuel1Portion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Fuel2Portion() As String
            Get
                Return ResourceManager.GetString("Fuel2Portion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Fuel3Portion() As String
            Get
                Return ResourceManager.GetString("Fuel3Portion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelBurn() As String
            Get
                Return ResourceManager.GetString("FuelBurn", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelBurn_LinearTooltip() As String
            Get
                Return ResourceManager.GetString("FuelBurn_LinearTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelBurn_PointTooltip() As String
            Get
                Return ResourceManager.GetString("FuelBurn_PointTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelBurnPreset() As String
            Get
                Return ResourceManager.GetString("FuelBurnPreset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelConsumed() As String
            Get
                Return ResourceManager.GetString("FuelConsumed", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelFlow() As String
            Get
                Return ResourceManager.GetString("FuelFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelFlowPer100() As String
            Get
                Return ResourceManager.GetString("FuelFlowPer100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelSource1() As String
            Get
                Return ResourceManager.GetString("FuelSource1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelSource2() As String
            Get
                Return ResourceManager.GetString("FuelSource2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuelSource3() As String
            Get
                Return ResourceManager.GetString("FuelSource3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Full() As String
            Get
                Return ResourceManager.GetString("Full", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FULL_ADVANCED() As String
            Get
                Return ResourceManager.GetString("FULL_ADVANCED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FULL_LICENSE() As String
            Get
                Return ResourceManager.GetString("FULL_LICENSE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FULL_LICENSE_INTERNAL() As String
            Get
                Return ResourceManager.GetString("FULL_LICENSE_INTERNAL", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FULL_PREMIUM() As String
            Get
                Return ResourceManager.GetString("FULL_PREMIUM", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FULL_STANDARD() As String
            Get
                Return ResourceManager.GetString("FULL_STANDARD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FullAirSimulation() As String
            Get
                Return ResourceManager.GetString("FullAirSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property fuseTolerance() As String
            Get
                Return ResourceManager.GetString("fuseTolerance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property fuseToleranceDescription() As String
            Get
                Return ResourceManager.GetString("fuseToleranceDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GapsWereRepaired() As String
            Get
                Return ResourceManager.GetString("GapsWereRepaired", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Gas() As String
            Get
                Return ResourceManager.GetString("Gas", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasAlreadyExistsInDefaultList() As String
            Get
                Return ResourceManager.GetString("GasAlreadyExistsInDefaultList", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasCH4() As String
            Get
                Return ResourceManager.GetString("GasCH4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasChangeFromStandardAir() As String
            Get
                Return ResourceManager.GetString("GasChangeFromStandardAir", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasCO() As String
            Get
                Return ResourceManager.GetString("GasCO", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasCO2() As String
            Get
                Return ResourceManager.GetString("GasCO2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasDPM() As String
            Get
                Return ResourceManager.GetString("GasDPM", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasExplosion() As String
            Get
                Return ResourceManager.GetString("GasExplosion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasFlow() As String
            Get
                Return ResourceManager.GetString("GasFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasIncreaseFromStandardAtmosphere() As String
            Get
                Return ResourceManager.GetString("GasIncreaseFromStandardAtmosphere", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasInjection() As String
            Get
                Return ResourceManager.GetString("GasInjection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasInjectionRateEnd() As String
            Get
                Return ResourceManager.GetString("GasInjectionRateEnd", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasInjectionRateStart() As String
            Get
                Return ResourceManager.GetString("GasInjectionRateStart", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasLinearEmission() As String
            Get
                Return ResourceManager.GetString("GasLinearEmission", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasLinearRateEnd() As String
            Get
                Return ResourceManager.GetString("GasLinearRateEnd", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasLinearRateStart() As String
            Get
                Return ResourceManager.GetString("GasLinearRateStart", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasMassFlow() As String
            Get
                Return ResourceManager.GetString("GasMassFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasMixture() As String
            Get
                Return ResourceManager.GetString("GasMixture", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasNO() As String
            Get
                Return ResourceManager.GetString("GasNO", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasNO2() As String
            Get
                Return ResourceManager.GetString("GasNO2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasNOx() As String
            Get
                Return ResourceManager.GetString("GasNOx", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasO2() As String
            Get
                Return ResourceManager.GetString("GasO2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Gasoline() As String
            Get
                Return ResourceManager.GetString("Gasoline", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasPreset() As String
            Get
                Return ResourceManager.GetString("GasPreset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasSensors() As String
            Get
                Return ResourceManager.GetString("GasSensors", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasSimulation() As String
            Get
                Return ResourceManager.GetString("GasSimulation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasSimulationInProgress() As String
            Get
                Return ResourceManager.GetString("GasSimulationInProgress", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasSimulationSuccesful() As String
            Get
                Return ResourceManager.GetString("GasSimulationSuccesful", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasSimulationSuccesfulWithWarnings() As String
            Get
                Return ResourceManager.GetString("GasSimulationSuccesfulWithWarnings", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GasYield() As String
            Get
                Return ResourceManager.GetString("GasYield", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Gears_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Gears_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property General() As String
            Get
                Return ResourceManager.GetString("General", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GeothermalGradient() As String
            Get
                Return ResourceManager.GetString("GeothermalGradient", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GeothermalGradientDefault() As String
            Get
                Return ResourceManager.GetString("GeothermalGradientDefault", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GeothermalGradientDefaultDescription() As String
            Get
                Return ResourceManager.GetString("GeothermalGradientDefaultDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GetFanHelp() As String
            Get
                Return ResourceManager.GetString("GetFanHelp", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GetFanHelpTooltip() As String
            Get
                Return ResourceManager.GetString("GetFanHelpTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GoalSeekerDiverging() As String
            Get
                Return ResourceManager.GetString("GoalSeekerDiverging", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GOVERNMENT() As String
            Get
                Return ResourceManager.GetString("GOVERNMENT", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Gradient() As String
            Get
                Return ResourceManager.GetString("Gradient", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GradientAirSimulationRunning() As String
            Get
                Return ResourceManager.GetString("GradientAirSimulationRunning", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GradientRatioEg18() As String
            Get
                Return ResourceManager.GetString("GradientRatioEg18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GradientSlopeEg10() As String
            Get
                Return ResourceManager.GetString("GradientSlopeEg10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GradientToolTip() As String
            Get
                Return ResourceManager.GetString("GradientToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GramsPerKilometer() As String
            Get
                Return ResourceManager.GetString("GramsPerKilometer", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Graphics() As String
            Get
                Return ResourceManager.GetString("Graphics", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GraphicsItem() As String
            Get
                Return ResourceManager.GetString("GraphicsItem", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Grid() As String
            Get
                Return ResourceManager.GetString("Grid", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridColour() As String
            Get
                Return ResourceManager.GetString("GridColour", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridColourDescription() As String
            Get
                Return ResourceManager.GetString("GridColourDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridIsNotCenteredOnModelWouldYouLikeToAutomaticallyCenterIt() As String
            Get
                Return ResourceManager.GetString("GridIsNotCenteredOnModelWouldYouLikeToAutomaticallyCenterIt", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridNorthDirection() As String
            Get
                Return ResourceManager.GetString("GridNorthDirection", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridNorthDirectionDescription() As String
            Get
                Return ResourceManager.GetString("GridNorthDirectionDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridSheet() As String
            Get
                Return ResourceManager.GetString("GridSheet", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridSheetDescription() As String
            Get
                Return ResourceManager.GetString("GridSheetDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridType() As String
            Get
                Return ResourceManager.GetString("GridType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GridTypeDescription() As String
            Get
                Return ResourceManager.GetString("GridTypeDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Group() As String
            Get
                Return ResourceManager.GetString("Group", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Grouped() As String
            Get
                Return ResourceManager.GetString("Grouped", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Groups() As String
            Get
                Return ResourceManager.GetString("Groups", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GroupToolTip() As String
            Get
                Return ResourceManager.GetString("GroupToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Grow() As String
            Get
                Return ResourceManager.GetString("Grow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HardwareTransformAndLightingFalse() As String
            Get
                Return ResourceManager.GetString("HardwareTransformAndLightingFalse", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HardwareTransformAndLightingTrue() As String
            Get
                Return ResourceManager.GetString("HardwareTransformAndLightingTrue", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HasBeenMovedToTheFollowingNewLocation() As String
            Get
                Return ResourceManager.GetString("HasBeenMovedToTheFollowingNewLocation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HCVs() As String
            Get
                Return ResourceManager.GetString("HCVs", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Header() As String
            Get
                Return ResourceManager.GetString("Header", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Heartbeat() As String
            Get
                Return ResourceManager.GetString("Heartbeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Heat() As String
            Get
                Return ResourceManager.GetString("Heat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HEATAUDIT() As String
            Get
                Return ResourceManager.GetString("HEATAUDIT", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatAudit1() As String
            Get
                Return ResourceManager.GetString("HeatAudit1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatBalanceNotFullyAchieved() As String
            Get
                Return ResourceManager.GetString("HeatBalanceNotFullyAchieved", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HEATBALANCETOTAL() As String
            Get
                Return ResourceManager.GetString("HEATBALANCETOTAL", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatBatteryCombustion() As String
            Get
                Return ResourceManager.GetString("HeatBatteryCombustion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatBatteryCombustionMassYield() As String
            Get
                Return ResourceManager.GetString("HeatBatteryCombustionMassYield", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatCapacity() As String
            Get
                Return ResourceManager.GetString("HeatCapacity", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatContent() As String
            Get
                Return ResourceManager.GetString("HeatContent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatData() As String
            Get
                Return ResourceManager.GetString("HeatData", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatDivisionsMax() As String
            Get
                Return ResourceManager.GetString("HeatDivisionsMax", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatDivisionsMaxDescription() As String
            Get
                Return ResourceManager.GetString("HeatDivisionsMaxDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatDivisionsMin() As String
            Get
                Return ResourceManager.GetString("HeatDivisionsMin", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatDivisionsMinDescription() As String
            Get
                Return ResourceManager.GetString("HeatDivisionsMinDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatEnergyFlow() As String
            Get
                Return ResourceManager.GetString("HeatEnergyFlow", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatEnthalpy() As String
            Get
                Return ResourceManager.GetString("HeatEnthalpy", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Heater() As String
            Get
                Return ResourceManager.GetString("Heater", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Heater_TypeToolTip() As String
            Get
                Return ResourceManager.GetString("Heater_TypeToolTip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterAirToAir_Condensation() As String
            Get
                Return ResourceManager.GetString("HeaterAirToAir_Condensation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterAirToAir_CondensationTooltip() As String
            Get
                Return ResourceManager.GetString("HeaterAirToAir_CondensationTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterAirToAir_Effectiveness() As String
            Get
                Return ResourceManager.GetString("HeaterAirToAir_Effectiveness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterAirToAir_EffectivenessTooltip() As String
            Get
                Return ResourceManager.GetString("HeaterAirToAir_EffectivenessTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterAnnualCost() As String
            Get
                Return ResourceManager.GetString("HeaterAnnualCost", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterAnnualFuelConsumption() As String
            Get
                Return ResourceManager.GetString("HeaterAnnualFuelConsumption", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterCondensation() As String
            Get
                Return ResourceManager.GetString("HeaterCondensation", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterFuel() As String
            Get
                Return ResourceManager.GetString("HeaterFuel", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterMonthlyElectricEnergyConsumption() As String
            Get
                Return ResourceManager.GetString("HeaterMonthlyElectricEnergyConsumption", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterMonthlyElectricEnergyConsumptionTooltip() As String
            Get
                Return ResourceManager.GetString("HeaterMonthlyElectricEnergyConsumptionTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterMonthlyElectricEnergyCostTooltip() As String
            Get
                Return ResourceManager.GetString("HeaterMonthlyElectricEnergyCostTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterMonthlyFuelConsumption() As String
            Get
                Return ResourceManager.GetString("HeaterMonthlyFuelConsumption", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterMonthlyFuelConsumptiontip() As String
            Get
                Return ResourceManager.GetString("HeaterMonthlyFuelConsumptiontip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterPower() As String
            Get
                Return ResourceManager.GetString("HeaterPower", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterPowerOutput() As String
            Get
                Return ResourceManager.GetString("HeaterPowerOutput", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterPowerTooltip() As String
            Get
                Return ResourceManager.GetString("HeaterPowerTooltip", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterTemperature() As String
            Get
                Return ResourceManager.GetString("HeaterTemperature", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeaterType() As String
            Get
                Return ResourceManager.GetString("HeaterType", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatExchangeEffectiveness() As String
            Get
                Return ResourceManager.GetString("HeatExchangeEffectiveness", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatGains() As String
            Get
                Return ResourceManager.GetString("HeatGains", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatIndex() As String
            Get
                Return ResourceManager.GetString("HeatIndex", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatingSlashCooling() As String
            Get
                Return ResourceManager.GetString("HeatingSlashCooling", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatingSources() As String
            Get
                Return ResourceManager.GetString("HeatingSources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatIterations() As String
            Get
                Return ResourceManager.GetString("HeatIterations", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatIterationsDescription() As String
            Get
                Return ResourceManager.GetString("HeatIterationsDescription", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatLatent() As String
            Get
                Return ResourceManager.GetString("HeatLatent", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatLosses() As String
            Get
                Return ResourceManager.GetString("HeatLosses", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatMoisture() As String
            Get
                Return ResourceManager.GetString("HeatMoisture", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HEATMOISTUREINPUTSUMMARY() As String
            Get
                Return ResourceManager.GetString("HEATMOISTUREINPUTSUMMARY", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property heatNotConverging() As String
            Get
                Return ResourceManager.GetString("heatNotConverging", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatOfCombustion() As String
            Get
                Return ResourceManager.GetString("HeatOfCombustion", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatOutput() As String
            Get
                Return ResourceManager.GetString("HeatOutput", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatOutput1() As String
            Get
                Return ResourceManager.GetString("HeatOutput1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatPreset() As String
            Get
                Return ResourceManager.GetString("HeatPreset", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_ElevationAdjustment() As String
            Get
                Return ResourceManager.GetString("HeatReport_ElevationAdjustment", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_ExhaustHeatDifference() As String
            Get
                Return ResourceManager.GetString("HeatReport_ExhaustHeatDifference", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_From() As String
            Get
                Return ResourceManager.GetString("HeatReport_From", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_HeatAddedToNetwork() As String
            Get
                Return ResourceManager.GetString("HeatReport_HeatAddedToNetwork", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_Off() As String
            Get
                Return ResourceManager.GetString("HeatReport_Off", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_On() As String
            Get
                Return ResourceManager.GetString("HeatReport_On", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_PotentialHeatImbalance() As String
            Get
                Return ResourceManager.GetString("HeatReport_PotentialHeatImbalance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_PotentialTempImbalance() As String
            Get
                Return ResourceManager.GetString("HeatReport_PotentialTempImbalance", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_SensibleHeat() As String
            Get
                Return ResourceManager.GetString("HeatReport_SensibleHeat", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_Sources() As String
            Get
                Return ResourceManager.GetString("HeatReport_Sources", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatReport_Total() As String
            Get
                Return ResourceManager.GetString("HeatReport_Total", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HeatSegmentLength() As String
            Get
                Return ResourceManager.GetString("HeatSegmentLength", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
