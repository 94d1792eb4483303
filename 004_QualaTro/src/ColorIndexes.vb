Option Explicit On

''' <summary>
''' Dim inside a Structure declares a public field, so every member here is a public Int32. A new or
''' default instance has every field at zero, so a field that was never assigned reads the same as
''' one set to zero. As a value type, assignment and ByVal passing copy all fields, and a change
''' made to a copy does not reach the original.
''' </summary>
Public Structure ColorIndexes
    'GroupMainOrAdvanced
    Dim mainAirType As Int32
    ''' <summary>
    ''' mainLevel is set apart from mainAirType; the label above them only groups the source text
    ''' and does not link the two fields.
    ''' </summary>
    Dim mainLevel As Int32
    'GroupName
    Dim LevelName As Int32
    'GroupAirFlow
    Dim airQuantity As Int32
    ''' <summary>
    ''' airVelocity, airQuantity, airDensity and airMassFlow sit side by side, but nothing in this
    ''' structure works one out from the others, so code that changes one must set any related field
    ''' itself.
    ''' </summary>
    Dim airVelocity As Int32
    Dim airDensity As Int32
    Dim airDensityApparent As Int32
    Dim airMassFlow As Int32
    Dim deltaFlow As Int32
    Dim airChangesPerHour As Int32
    Dim soundLevel As Int32
    Dim current As Int32
    ''' <summary>
    ''' ReynoldsNumber is a plain Int32 like the rest, so it holds whole numbers from -2,147,483,648
    ''' to 2,147,483,647. Under Visual Basic's default checked arithmetic, adding 1 to 2,147,483,647
    ''' raises an OverflowException rather than wrapping.
    ''' </summary>
    Dim ReynoldsNumber As Int32
    'Group Pressure
    Dim groupPressure As Int32
    ''' <summary>
    ''' groupPressure is a field of its own: assigning it leaves the pressure fields after it
    ''' unchanged, and they leave it unchanged. The other group fields, such as groupAttributes and
    ''' groupHeat, work the same way.
    ''' </summary>
    Dim pressureTotalChange As Int32
    Dim pressureFrictionLossWall As Int32
    ''' <summary>
    ''' Each ByLength or trailing L field is stored apart from its base field and is not
    ''' recalculated when the base changes. This covers pressureFrictionLossWallByLength here, and
    ''' attribResistanceL, powerLossL and heatStrataL later.
    ''' </summary>
    Dim pressureFrictionLossWallByLength As Int32
    Dim pressureFanTotalPressure As Int32
    Dim pressureFanStaticPressure As Int32
    Dim pressureFanStaticAcrossWall As Int32
    Dim pressureFanPeakCapacityPressure As Int32
    Dim pressureFanPeakCapacityResistance As Int32
    Dim pressureRegulatorLoad As Int32
    Dim pressureRegulatorPressure As Int32
    Dim pressureRelativeTotal As Int32
    Dim pressureRelativeStatic As Int32
    Dim pressureAbsolute As Int32
    Dim pressureBarometric As Int32
    Dim pressureShockLoss As Int32
    Dim pressureTotalLoss As Int32
    Dim pressureVelocity As Int32
    Dim pressureDuctRelativeStatic As Int32
    ''' <summary>
    ''' pressurePistonEffect is not computed here from pressurePistonEffectLength or
    ''' pressurePistonEffectVehicles; all three are set on their own.
    ''' </summary>
    Dim pressurePistonEffect As Int32
    Dim pressurePistonEffectLength As Int32
    Dim pressurePistonEffectVehicles As Int32
    Dim pressureNetPressureBoost As Int32
    'Group Voltage
    Dim voltage As Int32
    'Group attributes
    Dim groupAttributes As Int32
    ''' <summary>
    ''' attribElectricalResistance and attribResistance are distinct fields, and regulatorResistance
    ''' and presetResistance later are two more, with no link among them.
    ''' </summary>
    Dim attribElectricalResistance As Int32
    Dim attribResistance As Int32
    Dim attribResistanceL As Int32
    Dim attribResistanceWall As Int32
    Dim attribResistanceWallL As Int32
    Dim attribShockLength As Int32
    Dim attribFrictionFactor As Int32
    ''' <summary>
    ''' attribDimensions, attribWidth, attribHeight, attribArea and attribPerim are all independent.
    ''' For example, setting width 4 and height 5 leaves attribArea at whatever it held before, not
    ''' 20.
    ''' </summary>
    Dim attribDimensions As Int32
    Dim attribWidth As Int32
    Dim attribHeight As Int32
    Dim attribArea As Int32
    Dim attribAreaUnobstructed As Int32
    Dim attribPerim As Int32
    Dim attribObstruction As Int32
    Dim attribAirwayLength As Int32
    ''' <summary>
    ''' attribCoordinates is separate from X1 through Z2 below, so setting it leaves the six
    ''' coordinate fields unchanged.
    ''' </summary>
    Dim attribCoordinates As Int32
    ''' <summary>
    ''' The coordinates are six separate scalars rather than two points, so each end and each axis
    ''' must be set on its own.
    ''' </summary>
    Dim X1 As Int32
    Dim Y1 As Int32
    Dim Z1 As Int32
    Dim X2 As Int32
    Dim Y2 As Int32
    Dim Z2 As Int32
    ''' <summary>
    ''' The sea level and surface datum variants are independent fields. Setting Z1 or Z2 does not
    ''' update them.
    ''' </summary>
    Dim Z1RelativeToSeaLevel As Int32
    Dim Z2RelativeToSeaLevel As Int32
    Dim Z1RelativeToSurfaceDatum As Int32
    Dim Z2RelativeToSurfaceDatum As Int32
    ''' <summary>
    ''' FixedDirection and FixedDirectionAndReversed are separate fields. Writing one leaves the
    ''' other unchanged.
    ''' </summary>
    Dim FixedDirection As Int32
    Dim FixedDirectionAndReversed As Int32
    ''' <summary>
    ''' attribGradient is not derived here from the Z values and the airway length; it keeps
    ''' whatever was last assigned to it.
    ''' </summary>
    Dim attribGradient As Int32
    Dim orificeArea As Int32
    Dim orificeEq As Int32
    Dim regulatorOpening As Int32
    Dim regulatorTargetFlow As Int32
    Dim regulatorResistance As Int32
    Dim regulatorName As Int32
    Dim roughnessAbsolute As Int32
    Dim roughnessRelative As Int32
    Dim RoughnessHydraulicDiameter As Int32
    ''' <summary>
    ''' CalculatedDarcyFrictionFactor, DarcyFrictionFactor near the end, attribFrictionFactor and
    ''' attribFrictionFactorCalc are four separate fields, and writing one does not touch the
    ''' others.
    ''' </summary>
    Dim CalculatedDarcyFrictionFactor As Int32
    Dim MajorLossCoefficient As Int32
    Dim TotalLossCoefficient As Int32
    Dim timeToRefuge As Int32
    Dim distanceRefuge As Int32
    Dim distanceSurface As Int32
    Dim WorkerMaximumCapacity As Int32
    Dim RefugeBayPresent As Int32
    Dim RefugeBayName As Int32
    Dim escapeLimits As Int32
    ''' <summary>
    ''' The safety_ fields are separate from similar names elsewhere, such as safety_CO against co,
    ''' safety_heatWB against heatWB, safety_visibility against visibility and safety_BlastVPeak
    ''' against blastVPeak.
    ''' </summary>
    Dim safety_escapeway As Int32
    Dim safety_visibility As Int32
    Dim safety_heatWB As Int32
    Dim safety_heatDB As Int32
    Dim safety_CO As Int32
    Dim safety_O2 As Int32
    Dim safety_CH4 As Int32
    Dim O2CH4Explosibility As Int32
    Dim FirePresetName As Int32
    Dim dummyDottedLine As Int32
    'Group Fans
    Dim fanfixType As Int32
    Dim powerLoss As Int32
    Dim powerLossL As Int32
    Dim powerInput As Int32
    Dim powerMotor As Int32
    Dim powerEff As Int32
    Dim powerHeadCost As Int32
    Dim powerHeadCostL As Int32
    Dim powerFanFixCost As Int32
    Dim optimise As Int32
    Dim parallelAirways As Int32
    Dim pressureNV As Int32
    Dim CarbonFans As Int32
    Dim CarbonVehicles As Int32
    Dim CarbonVehiclesL As Int32
    Dim CarbonHeatingCooling As Int32
    ''' <summary>
    ''' CarbonTotal is not summed here from CarbonFans, CarbonVehicles and CarbonHeatingCooling, so
    ''' it can disagree with them unless every writer updates it too.
    ''' </summary>
    Dim CarbonTotal As Int32
    Dim JetFanThrust As Int32
    Dim CO2EquivalentMassFlow As Int32
    Dim CO2EquivalentCostExBaseLine As Int32
    'Group Gases
    Dim dpm As Int32
    ''' <summary>
    ''' Each Dynamic pair keeps its maximum and its average in separate fields, and nothing here
    ''' keeps the average at or below the maximum.
    ''' </summary>
    Dim dpmDynamicMaximum As Int32
    Dim dpmDynamicAverage As Int32
    Dim coDynamicMaximum As Int32
    Dim coDynamicAverage As Int32
    Dim no2DynamicMaximum As Int32
    Dim no2DynamicAverage As Int32
    Dim co As Int32
    Dim co2 As Int32
    Dim o2 As Int32
    Dim nox As Int32
    Dim no2 As Int32
    Dim noxMassFlow As Int32
    Dim no2MassFlow As Int32
    Dim coMassFlow As Int32
    Dim AirSurplus As Int32
    Dim PowerCapacity As Int32
    Dim explosive_CO As Int32
    Dim explosive_NO As Int32
    Dim explosive_NO2 As Int32
    Dim explosive_NH3 As Int32
    Dim explosiveType As Int32
    Dim explosiveAmount As Int32
    ''' <summary>
    ''' The run from groupHeat to groupSafety is a list of independent values, like the other group
    ''' fields. A default instance has all of them at zero.
    ''' </summary>
    Dim groupHeat As Int32
    Dim groupAir As Int32
    Dim groupVentlog As Int32
    Dim groupRock As Int32
    Dim groupHeatSensitivity As Int32
    ''' <summary>
    ''' groupGas and groupGases, which is declared later under a second Gases label, are two
    ''' different fields, so code must use the one it means.
    ''' </summary>
    Dim groupGas As Int32
    Dim groupEnergy As Int32
    Dim groupFans As Int32
    Dim groupDiesel As Int32
    Dim groupDescriptor As Int32
    Dim groupContaminant As Int32
    Dim groupAirflowConfidence As Int32
    Dim groupFlywheel As Int32
    Dim groupMultiflux As Int32
    Dim groupVentSimControl As Int32
    Dim groupSafety As Int32
    Dim FixedFlow As Int32
    Dim FixedPressure As Int32
    Dim FixedPower As Int32
    ''' <summary>
    ''' FansFanSpeed and fanSpeed, declared under Names, are distinct fields that can hold different
    ''' values.
    ''' </summary>
    Dim FansFanSpeed As Int32
    Dim FanCustomCurveValue As Int32
    'Group Heat Group
    Dim heatWB As Int32
    Dim heatDB As Int32
    ''' <summary>
    ''' heatWBDB is its own field and is not derived here from heatWB or heatDB.
    ''' </summary>
    Dim heatWBDB As Int32
    ''' <summary>
    ''' heatP, heatS, heatH and heatRH are stored with no link to heatWB or heatDB, so changing the
    ''' temperatures does not update them.
    ''' </summary>
    Dim heatP As Int32
    Dim heatS As Int32
    Dim heatH As Int32
    Dim heatRH As Int32
    Dim heatCondensed As Int32
    Dim heatGain As Int32
    Dim heatLatent As Int32
    Dim heatSensible As Int32
    Dim heatLatentL As Int32
    Dim heatSensibleL As Int32
    Dim heatManualInput As Int32
    Dim heatCoolingPowerTWL As Int32
    Dim heatCoolingPowerACP As Int32
    Dim heatEnergy As Int32
    Dim heatMoisture As Int32
    Dim heatMoistureFlow As Int32
    Dim heatKata As Int32
    Dim heatEffectiveBasic As Int32
    Dim heatEffectiveNormal As Int32
    Dim heatStrata As Int32
    Dim heatStrataL As Int32
    Dim heatStrataSensibleL As Int32
    Dim heatStrataLatentL As Int32
    Dim heatBrokenRock As Int32
    Dim heatAirheatCapacity As Int32
    Dim WBGT As Int32
    ''' <summary>
    ''' dieselPower and EVPower are separate, and neither one feeds any of the Carbon fields.
    ''' </summary>
    Dim dieselPower As Int32
    Dim EVPower As Int32
    Dim refrig As Int32
    Dim waterwayWaterFlowRate As Int32
    Dim waterwayWaterTemperature As Int32
    Dim waterwayMoistureTransfer As Int32
    Dim waterwayTotalHeatTransfer As Int32
    Dim waterwaySensibleHeatTransfer As Int32
    Dim waterwayLatentHeatTransfer As Int32
    Dim conveyorMoistureTransfer As Int32
    Dim conveyorHeatTransfer As Int32
    Dim heatDuctAirwayHeatTransfer As Int32
    Dim heatDuctAirwayHeatTransferPerLength As Int32
    Dim heatNewMoistureaddition As Int32
    Dim heatCoolerMonthlyEnergyConsumption As Int32
    Dim heatCoolerMonthlycost As Int32
    Dim DewPointTemperature As Int32
    Dim HeaterPower As Int32
    Dim HeaterCondensation As Int32
    'Group Rock Thermal Properties
    Dim rockThermalConduct As Int32
    ''' <summary>
    ''' rockAge, rockAgeCalculated and rockAgeDateMined are three independent values, so none of
    ''' them is refreshed when another changes.
    ''' </summary>
    Dim rockAge As Int32
    Dim rockAgeCalculated As Int32
    Dim rockAgeDateMined As Int32
    Dim rockHeatSpecCap As Int32
    Dim rockWetness As Int32
    Dim rockDensity As Int32
    Dim rockDiffusivity As Int32
    Dim rockVRT As Int32
    Dim rockCooled As Int32
    Dim rockTypeName As Int32
    ''' <summary>
    ''' actualQuantity is stored apart from airQuantity, and actualVelocity apart from airVelocity,
    ''' so each pair can hold different values at the same time.
    ''' </summary>
    Dim actualQuantity As Int32
    Dim actualVelocity As Int32
    Dim actualTempdB As Int32
    Dim actualTempwB As Int32
    Dim actualHeatIndex As Int32
    Dim actualActivity As Int32
    'Group Name and Numbering
    Dim otherAirwayNumber As Int32
    ''' <summary>
    ''' Nothing here makes otherUniqueID or otherAirwayNumber unique across instances; two copies of
    ''' a structure hold equal values.
    ''' </summary>
    Dim otherUniqueID As Int32
    Dim airwayName As Int32
    ''' <summary>
    ''' nodeNameFrom and nodeNameTo are separate from nodeNumberIn and nodeNumberOut declared later,
    ''' and setting one pair leaves the other unchanged.
    ''' </summary>
    Dim nodeNameFrom As Int32
    Dim nodeNameTo As Int32
    Dim airTypeNumber As Int32
    Dim airTypeName As Int32
    Dim primaryLayerNumber As Int32
    Dim primaryLayerName As Int32
    Dim secondaryLayerNumber As Int32
    Dim secondaryLayerName As Int32

    'Group Contaminant
    Dim ContaminantSource As Int32
    ''' <summary>
    ''' The contaminant fields are independent; ContaminantSourcePortion and ContaminantMassPortion
    ''' are not worked out here from the source or mass fields.
    ''' </summary>
    Dim ContaminantFind As Int32
    Dim ContaminantSourceConc As Int32
    Dim ContaminantSourcePortion As Int32
    Dim ContaminantValue As Int32
    Dim ContaminantInjection As Int32
    Dim contaminantSpreadTime As Int32
    Dim ContaminantMass As Int32
    Dim ContaminantMassPortion As Int32
    'Names
    Dim resistanceName As Int32
    Dim frictionName As Int32
    Dim shockName As Int32
    Dim fanName As Int32
    Dim fanCurveName As Int32
    Dim fanSpeed As Int32
    Dim fanConfigurationOn As Int32
    Dim fansOn As Int32
    Dim fanNumber As Int32
    Dim heatName As Int32
    Dim shapeName As Int32
    Dim tunnelTypeName As Int32

    'Group Gases
    Dim groupGases As Int32
    ''' <summary>
    ''' recirculation and recirculationGlobal are two fields, and setting one does not copy its
    ''' value into the other.
    ''' </summary>
    Dim recirculation As Int32
    Dim recirculationGlobal As Int32

    'Notes
    Dim notes As Int32

    'Airflow Stabilisation
    Dim airSimCount As Int32

    'Heat Sensibility simulation
    Dim heatSimCount As Int32

    'Safety Pressures
    Dim safety_BlastVPeak As Int32
    Dim safety_BlastVPressure As Int32
    Dim safety_BlastPPeak As Int32
    Dim safety_BlastPSustained As Int32

    'Simplified Blast Pressures
    Dim blastPPeak As Int32
    ''' <summary>
    ''' blastPPeak and blastPSustained are separate from the four safety_Blast fields above and from
    ''' blastVPeak and blastVPressure under the node fields.
    ''' </summary>
    Dim blastPSustained As Int32

    Dim visibility As Int32
    Dim heatFog As Int32

    Dim filterVelocity As Int32
    Dim filterPressureLoss As Int32

    Dim groupRadon As Int32
    ''' <summary>
    ''' The radon fields do not depend on one another here; radonEquilibriumFactor, for instance, is
    ''' not computed from radonConcentration and radonProgeny.
    ''' </summary>
    Dim radonConcentration As Int32
    Dim radonFlow As Int32
    Dim radonProgeny As Int32
    Dim radonProgenyFlow As Int32
    Dim radonExhalation As Int32
    Dim radonAddition As Int32
    Dim radonProgenyDose As Int32
    Dim radonEquilibriumFactor As Int32
    Dim radonAirAge As Int32
    ''' <summary>
    ''' dust and dustSource are separate from dpm and its Dynamic variants.
    ''' </summary>
    Dim dust As Int32
    Dim dustSource As Int32

    Dim ventlogName As Int32
    ''' <summary>
    ''' ventlogName and ventlogData are distinct from the ventlog_ fields further down.
    ''' </summary>
    Dim ventlogData As Int32

    'Node fields
    Dim stage As Int32
    ''' <summary>
    ''' escapeway under the node fields and safety_escapeway earlier are different fields.
    ''' </summary>
    Dim escapeway As Int32
    Dim blastVPeak As Int32
    Dim blastVPressure As Int32

    'Fan Groups
    Dim ConduitGroups As Int32

    Dim iterations As Int32
    Dim pq As Int32
    Dim presetResistance As Int32

    Dim hrr As Int32

    ''' <summary>
    ''' The low and high limits for dry bulb and wet bulb are four separate fields. Nothing here
    ''' keeps a low value at or below its high value.
    ''' </summary>
    Dim dbLow As Int32
    Dim dbHigh As Int32
    Dim wbLow As Int32
    Dim wbHigh As Int32

    ''' <summary>
    ''' dbVary, wbVary and wbdbRange are stored apart from dbLow through wbHigh above, so a range is
    ''' not derived from a low and a high value.
    ''' </summary>
    Dim dbVary As Int32
    Dim wbVary As Int32
    Dim wbdbRange As Int32

    ''' <summary>
    ''' flywheelVarySteadWB and flywheelVarySteadDB stand apart from the twelve month fields that
    ''' follow.
    ''' </summary>
    Dim flywheelVarySteadWB As Int32
    Dim flywheelVarySteadDB As Int32
    ''' <summary>
    ''' The twelve months are named fields rather than an array, so code that walks January to
    ''' December must name each one. The DB and Fog sets below work the same way.
    ''' </summary>
    Dim AnnualFlyWheelJanWB As Int32
    Dim AnnualFlyWheelFebWB As Int32
    Dim AnnualFlyWheelMarWB As Int32
    Dim AnnualFlyWheelAprWB As Int32
    Dim AnnualFlyWheelMayWB As Int32
    Dim AnnualFlyWheelJunWB As Int32
    Dim AnnualFlyWheelJulWB As Int32
    Dim AnnualFlyWheelAugWB As Int32
    Dim AnnualFlyWheelSepWB As Int32
    Dim AnnualFlyWheelOctWB As Int32
    Dim AnnualFlyWheelNovWB As Int32
    Dim AnnualFlyWheelDecWB As Int32

    ''' <summary>
    ''' The DB month set mirrors the WB set by name only; each field is assigned on its own.
    ''' </summary>
    Dim AnnualFlyWheelJanDB As Int32
    Dim AnnualFlyWheelFebDB As Int32
    Dim AnnualFlyWheelMarDB As Int32
    Dim AnnualFlyWheelAprDB As Int32
    Dim AnnualFlyWheelMayDB As Int32
    Dim AnnualFlyWheelJunDB As Int32
    Dim AnnualFlyWheelJulDB As Int32
    Dim AnnualFlyWheelAugDB As Int32
    Dim AnnualFlyWheelSepDB As Int32
    Dim AnnualFlyWheelOctDB As Int32
    Dim AnnualFlyWheelNovDB As Int32
    Dim AnnualFlyWheelDecDB As Int32

    ''' <summary>
    ''' The Fog months are a third set of twelve independent fields.
    ''' </summary>
    Dim AnnualFlyWheelJanFog As Int32
    Dim AnnualFlyWheelFebFog As Int32
    Dim AnnualFlyWheelMarFog As Int32
    Dim AnnualFlyWheelAprFog As Int32
    Dim AnnualFlyWheelMayFog As Int32
    Dim AnnualFlyWheelJunFog As Int32
    Dim AnnualFlyWheelJulFog As Int32
    Dim AnnualFlyWheelAugFog As Int32
    Dim AnnualFlyWheelSepFog As Int32
    Dim AnnualFlyWheelOctFog As Int32
    Dim AnnualFlyWheelNovFog As Int32
    Dim AnnualFlyWheelDecFog As Int32

    ''' <summary>
    ''' There is only one phase lag field, shared by the WB, DB and Fog month sets.
    ''' </summary>
    Dim AnnualFlyWheelPhaseLag As Int32

    Dim attribFrictionFactorCalc As Int32

    ''' <summary>
    ''' nodeNumberIn and nodeNumberOut can hold any Int32, including zero, which is also the default
    ''' for a field that was never set.
    ''' </summary>
    Dim nodeNumberIn As Int32
    Dim nodeNumberOut As Int32

    Dim corrections As Int32

    ''' <summary>
    ''' The seven airStab_ fields are stored side by side, and none is computed here from the
    ''' others.
    ''' </summary>
    Dim airStab_mean As Int32
    Dim airStab_standardDeviation As Int32
    Dim airStab_deviationFromMean As Int32
    Dim airStab_reversalFraction As Int32
    Dim airStab_percentageConfidence As Int32
    Dim airStab_deviationRatio As Int32
    Dim airStab_meanStandardError As Int32

    ''' <summary>
    ''' The heatSensi_ fields follow the same pattern in two sets, one with a Q prefix and one with
    ''' a T prefix.
    ''' </summary>
    Dim heatSensi_Qmean As Int32
    Dim heatSensi_QstandardDeviation As Int32
    Dim heatSensi_QdeviationFromMean As Int32
    ''' <summary>
    ''' heatSensi_reversalFraction is the only field in this set without separate Q and T variants.
    ''' </summary>
    Dim heatSensi_reversalFraction As Int32
    Dim heatSensi_QpercentageConfidence As Int32
    Dim heatSensi_QdeviationRatio As Int32
    Dim heatSensi_QmeanStandardError As Int32
    Dim heatSensi_Tmean As Int32
    Dim heatSensi_TstandardDeviation As Int32
    Dim heatSensi_TdeviationFromMean As Int32
    Dim heatSensi_TpercentageConfidence As Int32
    Dim heatSensi_TdeviationRatio As Int32
    Dim heatSensi_TmeanStandardError As Int32

    ''' <summary>
    ''' Each multiF_ field is separate from its plain counterpart, such as multiF_Quantity against
    ''' airQuantity and multiF_RH against heatRH.
    ''' </summary>
    Dim multiF_Pbaro As Int32
    Dim multiF_Ploss As Int32
    Dim multiF_Tdb As Int32
    Dim multiF_Twb As Int32
    Dim multiF_Density As Int32
    Dim multiF_Velocity As Int32
    Dim multiF_Massflow As Int32
    Dim multiF_Quantity As Int32
    Dim multiF_Resistance As Int32
    Dim multiF_RH As Int32
    Dim multiF_QuantityDifference As Int32
    ''' <summary>
    ''' multiF_QuantityDifferencePercentage is not computed here from multiF_QuantityDifference.
    ''' </summary>
    Dim multiF_QuantityDifferencePercentage As Int32
    Dim multiF_ComExpEnergy As Int32

    'Ventlog Airway Fields
    Dim ventlog_LastDateAndTime As Int32
    Dim ventlog_AirflowQuantity As Int32
    Dim ventlog_AirflowVelocity As Int32
    Dim ventlog_AirflowVelocityDifference As Int32
    ''' <summary>
    ''' Each ventlog_ Difference and DifferencePercentage field is set on its own and is not derived
    ''' from the value it sits beside.
    ''' </summary>
    Dim ventlog_AirflowQuantityDifference As Int32
    Dim ventlog_AirflowQuantityDifferencePercentage As Int32
    Dim ventlog_MassFlow As Int32
    Dim ventlog_MassFlowDifference As Int32
    Dim ventlog_MassFlowDifferencePercentage As Int32
    Dim ventlog_WetBulbTemperature As Int32
    Dim ventlog_DryBulbTemperature As Int32
    Dim ventlog_WetBulbTemperatureDifference As Int32
    Dim ventlog_DryBulbTemperatureDifference As Int32
    Dim ventlog_RadiationCounts As Int32
    Dim ventlog_RadiationEfficiency As Int32
    Dim ventlog_RadiationConcentration As Int32
    Dim ventlog_Humidity As Int32
    Dim ventlog_HumidityDifference As Int32
    Dim ventlog_SizeArea As Int32
    Dim ventlog_SizeAreaDifference As Int32
    Dim ventlog_LastDate As Int32
    Dim ventlog_LastTimeOnly As Int32
    Dim ventlog_DifferentialPressure As Int32
    Dim ventlog_DifferentialPressureDifference As Int32
    Dim ventlog_DifferentialPressureDifferencePercentage As Int32
    Dim ventlog_StationName As Int32
    Dim ventlog_ImpliedQuantity As Int32
    Dim ventlog_ImbalanceQuantity As Int32

    'Vent-SimControll Airway Fields
    Dim VentSimControl_AirFlow As Int32
    Dim VentSimControl_AirMassFlow As Int32
    Dim VentSimControl_AirVelocity As Int32
    Dim VentSimControl_PressureBarometric As Int32
    Dim VentSimControl_PressureRelative As Int32
    Dim VentSimControl_PressureDifferential As Int32
    Dim VentSimControl_TemperatureDryBulb As Int32
    Dim VentSimControl_TemperatureWetBulb As Int32
    Dim VentSimControl_RelativeHumidity As Int32
    Dim VentSimControl_VolumetricFreshAirError As Int32
    Dim VentSimControl_TransferErrorDemand As Int32

    Dim tunnellingFireCriticalVelocity As Int32
    ''' <summary>
    ''' tunnellingFireCriticalVelocityDifference is not recalculated here when
    ''' tunnellingFireCriticalVelocity changes.
    ''' </summary>
    Dim tunnellingFireCriticalVelocityDifference As Int32

    Dim DarcyFrictionFactor As Int32

    ''' <summary>
    ''' TimeSinceEditInMinutes and TimeOfLastEdit are kept apart, and this structure does not keep
    ''' them consistent with each other.
    ''' </summary>
    Dim TimeSinceEditInMinutes As Int32
    Dim TimeOfLastEdit As Int32

    Dim ConduitCounter As Int32

    ''' <summary>
    ''' MultiGoalSeekSensitivity holds a whole number like every other field, with zero as its
    ''' default.
    ''' </summary>
    Dim MultiGoalSeekSensitivity As Int32

    ''' <summary>
    ''' IsPartOfDeadEnd is an Int32 like every other field, not a Boolean.
    ''' </summary>
    Dim IsPartOfDeadEnd As Int32
End Structure
