Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Surface() As String
            Get
                Return ResourceManager.GetString("Surface", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceAirDensity() As String
            Get
                Return ResourceManager.GetString("SurfaceAirDensity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceAtmosphericLapseRate() As String
            Get
                Return ResourceManager.GetString("SurfaceAtmosphericLapseRate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceAtmosphericLapseRateDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceAtmosphericLapseRateDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceBarometricPressure() As String
            Get
                Return ResourceManager.GetString("SurfaceBarometricPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceBranch() As String
            Get
                Return ResourceManager.GetString("SurfaceBranch", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceDatumOfMineGrid() As String
            Get
                Return ResourceManager.GetString("SurfaceDatumOfMineGrid", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceElevation_HVACSystem() As String
            Get
                Return ResourceManager.GetString("SurfaceElevation_HVACSystem", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceElevation_HVACSystemDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceElevation_HVACSystemDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceElevation_MineGrid() As String
            Get
                Return ResourceManager.GetString("SurfaceElevation_MineGrid", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceElevation_MineGridDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceElevation_MineGridDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceElevationSeaLevel() As String
            Get
                Return ResourceManager.GetString("SurfaceElevationSeaLevel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceElevationSeaLevelDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceElevationSeaLevelDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfacePressureBarometric() As String
            Get
                Return ResourceManager.GetString("SurfacePressureBarometric", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfacePressureBarometricDescription() As String
            Get
                Return ResourceManager.GetString("SurfacePressureBarometricDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceRelativeHumidity() As String
            Get
                Return ResourceManager.GetString("SurfaceRelativeHumidity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceRelativeHumidityDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceRelativeHumidityDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceRockTemp() As String
            Get
                Return ResourceManager.GetString("SurfaceRockTemp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceRockTemp1() As String
            Get
                Return ResourceManager.GetString("SurfaceRockTemp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceRockTempDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceRockTempDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceTempAdjust() As String
            Get
                Return ResourceManager.GetString("SurfaceTempAdjust", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceTempAdjustDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceTempAdjustDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceTempDryBulb() As String
            Get
                Return ResourceManager.GetString("SurfaceTempDryBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceTempDryBulbDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceTempDryBulbDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceTemperatures() As String
            Get
                Return ResourceManager.GetString("SurfaceTemperatures", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceTempWetBulb() As String
            Get
                Return ResourceManager.GetString("SurfaceTempWetBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceTempWetBulbDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceTempWetBulbDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SurfaceToolTip() As String
            Get
                Return ResourceManager.GetString("SurfaceToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SustainFire() As String
            Get
                Return ResourceManager.GetString("SustainFire", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Swirl_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Swirl_2024_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SystemSettingsDescription() As String
            Get
                Return ResourceManager.GetString("SystemSettingsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_AIRFrictionLossPower() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_AIRFrictionLossPower", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_ConsistingOf() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_ConsistingOf", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FanInstallations() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanInstallations", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FanSitesLowPressure() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanSitesLowPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FanSitesNegated() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanSitesNegated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FanSitesStalled() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanSitesStalled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FanSitesSwitchedOff() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanSitesSwitchedOff", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FansRunningReversed() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FansRunningReversed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FixedFlows() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FixedFlows", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FixedPowers() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FixedPowers", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_FixedPressures() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FixedPressures", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_INPUTPowerElectrical() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_INPUTPowerElectrical", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_MineResistance() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_MineResistance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_NetworkAnnualPowerCost() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_NetworkAnnualPowerCost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_NETWORKDUCTTYPE() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_NETWORKDUCTTYPE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_NetworkEfficiency() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_NetworkEfficiency", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_NETWORKFANSUMMARY() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_NETWORKFANSUMMARY", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_POWERSUMMARY() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_POWERSUMMARY", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_TotalAirflowExhaust() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalAirflowExhaust", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_TotalAirflowIntake() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalAirflowIntake", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_TotalFanElectricalPower() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalFanElectricalPower", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_TotalLength() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property SYSTEMSUMMARY_TotalMassflow() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalMassflow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property T() As String
            Get
                Return ResourceManager.GetString("T", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TablesFound() As String
            Get
                Return ResourceManager.GetString("TablesFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property target() As String
            Get
                Return ResourceManager.GetString("target", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Targeted() As String
            Get
                Return ResourceManager.GetString("Targeted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TargetFlow() As String
            Get
                Return ResourceManager.GetString("TargetFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Targets() As String
            Get
                Return ResourceManager.GetString("Targets", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TempDryBulb() As String
            Get
                Return ResourceManager.GetString("TempDryBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TempEffNormal() As String
            Get
                Return ResourceManager.GetString("TempEffNormal", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TempEndDryBulb() As String
            Get
                Return ResourceManager.GetString("TempEndDryBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TempEndWetBulb() As String
            Get
                Return ResourceManager.GetString("TempEndWetBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Temperature() As String
            Get
                Return ResourceManager.GetString("Temperature", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureAccuracy() As String
            Get
                Return ResourceManager.GetString("TemperatureAccuracy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureAccuracyDescription() As String
            Get
                Return ResourceManager.GetString("TemperatureAccuracyDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureDifference() As String
            Get
                Return ResourceManager.GetString("TemperatureDifference", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureGetsTooLow() As String
            Get
                Return ResourceManager.GetString("TemperatureGetsTooLow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureLimit() As String
            Get
                Return ResourceManager.GetString("TemperatureLimit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureLimitDescription() As String
            Get
                Return ResourceManager.GetString("TemperatureLimitDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureMinimumLimit() As String
            Get
                Return ResourceManager.GetString("TemperatureMinimumLimit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureMinimumLimitDescription() As String
            Get
                Return ResourceManager.GetString("TemperatureMinimumLimitDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TemperatureSensors() As String
            Get
                Return ResourceManager.GetString("TemperatureSensors", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property temporaryFreshAirDeficit() As String
            Get
                Return ResourceManager.GetString("temporaryFreshAirDeficit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TempStartDryBulb() As String
            Get
                Return ResourceManager.GetString("TempStartDryBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TempStartWetBulb() As String
            Get
                Return ResourceManager.GetString("TempStartWetBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TempWBDB() As String
            Get
                Return ResourceManager.GetString("TempWBDB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TempWetBulb() As String
            Get
                Return ResourceManager.GetString("TempWetBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Test() As String
            Get
                Return ResourceManager.GetString("Test", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Text() As String
            Get
                Return ResourceManager.GetString("Text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Text2DSolidMode() As String
            Get
                Return ResourceManager.GetString("Text2DSolidMode", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Text2DSolidModeDescription() As String
            Get
                Return ResourceManager.GetString("Text2DSolidModeDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextAirwayPosition() As String
            Get
                Return ResourceManager.GetString("TextAirwayPosition", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextAirwayPositionDescription() As String
            Get
                Return ResourceManager.GetString("TextAirwayPositionDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextAirwayPositionScale() As String
            Get
                Return ResourceManager.GetString("TextAirwayPositionScale", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextAirwayPositionScaleDescription() As String
            Get
                Return ResourceManager.GetString("TextAirwayPositionScaleDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextColorCanNotBeTransparentNorIdenticalToBackGroundColor() As String
            Get
                Return ResourceManager.GetString("TextColorCanNotBeTransparentNorIdenticalToBackGroundColor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextFile() As String
            Get
                Return ResourceManager.GetString("TextFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextInFront() As String
            Get
                Return ResourceManager.GetString("TextInFront", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextInFrontDescription() As String
            Get
                Return ResourceManager.GetString("TextInFrontDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Textmessagesselected() As String
            Get
                Return ResourceManager.GetString("Textmessagesselected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextNotFOund() As String
            Get
                Return ResourceManager.GetString("TextNotFOund", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextReference() As String
            Get
                Return ResourceManager.GetString("TextReference", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextScaleRelative() As String
            Get
                Return ResourceManager.GetString("TextScaleRelative", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextScaleRelativeDescription() As String
            Get
                Return ResourceManager.GetString("TextScaleRelativeDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextToFront() As String
            Get
                Return ResourceManager.GetString("TextToFront", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextToFrontDescription() As String
            Get
                Return ResourceManager.GetString("TextToFrontDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextTransparent() As String
            Get
                Return ResourceManager.GetString("TextTransparent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextTransparentDescription() As String
            Get
                Return ResourceManager.GetString("TextTransparentDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property Texture() As String
            Get
                Return ResourceManager.GetString("Texture", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextureAirwaysByFrictionFactor() As String
            Get
                Return ResourceManager.GetString("TextureAirwaysByFrictionFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextureAirwaysByFrictionFactorDescription() As String
            Get
                Return ResourceManager.GetString("TextureAirwaysByFrictionFactorDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TexturedAirwaysBaseScalingValue() As String
            Get
                Return ResourceManager.GetString("TexturedAirwaysBaseScalingValue", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TexturedAirwaysBaseScalingValuedescription() As String
            Get
                Return ResourceManager.GetString("TexturedAirwaysBaseScalingValuedescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TexturedAirwaysEnabled() As String
            Get
                Return ResourceManager.GetString("TexturedAirwaysEnabled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TexturedAirwaysEnabledDescription() As String
            Get
                Return ResourceManager.GetString("TexturedAirwaysEnabledDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextureExtend() As String
            Get
                Return ResourceManager.GetString("TextureExtend", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TextViewDistanceDescription() As String
            Get
                Return ResourceManager.GetString("TextViewDistanceDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheActiveGraphRegionMustBeSelected() As String
            Get
                Return ResourceManager.GetString("TheActiveGraphRegionMustBeSelected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheAirwayMustHaveAtLeastSomeAirflowForOptimisationRecommendation() As String
            Get
                Return ResourceManager.GetString("TheAirwayMustHaveAtLeastSomeAirflowForOptimisationRecommendation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheAirwayTheMessageBoxIsLinkedToHasBeenAddedToTheMessageBoxSelection() As String
            Get
                Return ResourceManager.GetString("TheAirwayTheMessageBoxIsLinkedToHasBeenAddedToTheMessageBoxSelection", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheAverageAgeOfExposureToAirOfTheMinedRockSurfaceFreshly() As String
            Get
                Return ResourceManager.GetString("TheAverageAgeOfExposureToAirOfTheMinedRockSurfaceFreshly", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheCalculatedTemperatureOfRockAtTheSurfaceDatumAssuming() As String
            Get
                Return ResourceManager.GetString("TheCalculatedTemperatureOfRockAtTheSurfaceDatumAssuming", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheConveyorsNeedsToBeContiguousToAllowGraphing() As String
            Get
                Return ResourceManager.GetString("TheConveyorsNeedsToBeContiguousToAllowGraphing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheCurrentFileDoesNotHaveAMasterLink() As String
            Get
                Return ResourceManager.GetString("TheCurrentFileDoesNotHaveAMasterLink", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheCurrentFileWillUseTheLastSavedSettingsInstead() As String
            Get
                Return ResourceManager.GetString("TheCurrentFileWillUseTheLastSavedSettingsInstead", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheCurrentStageIsLocked() As String
            Get
                Return ResourceManager.GetString("TheCurrentStageIsLocked", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheDuctsNeedsToBeContiguousToAllowGraphing() As String
            Get
                Return ResourceManager.GetString("TheDuctsNeedsToBeContiguousToAllowGraphing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheDynamicTimeIntervalIsTooLargeForEffectiveSimulation() As String
            Get
                Return ResourceManager.GetString("TheDynamicTimeIntervalIsTooLargeForEffectiveSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFanWillBeRemovedFromTheseAirwaysThisCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("TheFanWillBeRemovedFromTheseAirwaysThisCannotBeUndone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFileIsLockedAndCannotBeLoadedWithoutThePassword() As String
            Get
                Return ResourceManager.GetString("TheFileIsLockedAndCannotBeLoadedWithoutThePassword", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFileIsPasswordProtected() As String
            Get
                Return ResourceManager.GetString("TheFileIsPasswordProtected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFileMayBeCorrupted() As String
            Get
                Return ResourceManager.GetString("TheFileMayBeCorrupted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFileNameIsCurrentlyReadOnlyLockedOrInUse() As String
            Get
                Return ResourceManager.GetString("TheFileNameIsCurrentlyReadOnlyLockedOrInUse", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFileWillBeLoadedAsReadOnly() As String
            Get
                Return ResourceManager.GetString("TheFileWillBeLoadedAsReadOnly", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFileWillBeLoadedAsViewOnly() As String
            Get
                Return ResourceManager.GetString("TheFileWillBeLoadedAsViewOnly", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFollowingComponentsWereNotSaved() As String
            Get
                Return ResourceManager.GetString("TheFollowingComponentsWereNotSaved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheFollowingTemplateWasApplied() As String
            Get
                Return ResourceManager.GetString("TheFollowingTemplateWasApplied", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheHeightDatumShouldNormallyBeSetToTheZCoordinateOf() As String
            Get
                Return ResourceManager.GetString("TheHeightDatumShouldNormallyBeSetToTheZCoordinateOf", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheLimitIs() As String
            Get
                Return ResourceManager.GetString("TheLimitIs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheLinkIsNotCurrentlySetupOrEnabled() As String
            Get
                Return ResourceManager.GetString("TheLinkIsNotCurrentlySetupOrEnabled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheMasterFileHasBeenUpdatedByAnotherUserSinceThisFile() As String
            Get
                Return ResourceManager.GetString("TheMasterFileHasBeenUpdatedByAnotherUserSinceThisFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheMaximumAirflowQuantityMustBeSpecified() As String
            Get
                Return ResourceManager.GetString("TheMaximumAirflowQuantityMustBeSpecified", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheMaximumGraphValueMustBeSpecified() As String
            Get
                Return ResourceManager.GetString("TheMaximumGraphValueMustBeSpecified", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheModelContains() As String
            Get
                Return ResourceManager.GetString("TheModelContains", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheNetworkSizeWasReducedBy() As String
            Get
                Return ResourceManager.GetString("TheNetworkSizeWasReducedBy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property ThePresetAleadyExists() As String
            Get
                Return ResourceManager.GetString("ThePresetAleadyExists", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheProblemIsCausedByActivityTrack() As String
            Get
                Return ResourceManager.GetString("TheProblemIsCausedByActivityTrack", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheRateOfRockTemperatureIncreaseShouldBeConsistantWith() As String
            Get
                Return ResourceManager.GetString("TheRateOfRockTemperatureIncreaseShouldBeConsistantWith", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property ThereAre() As String
            Get
                Return ResourceManager.GetString("ThereAre", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property ThereAreSomeAirwaySThatUseTheseAttributeAirwaysWithTheseAttributeWillBeSetToCustomValuesOfTheSameNumberThisCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("ThereAreSomeAirwaySThatUseTheseAttributeAirwaysWithTheseAttributeWillBeSetToCustomV" & _
                        "aluesOfTheSameNumberThisCannotBeUndone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property ThereAreSomeValuesThatCannotBeDeleted() As String
            Get
                Return ResourceManager.GetString("ThereAreSomeValuesThatCannotBeDeleted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Returns the formatted resource string.
        '''</summary>
        Public ReadOnly Property TheRegulatorWillBeRemovedFromTheseAirwaysThisCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("TheRegulatorWillBeRemovedFromTheseAirwaysThisCannotBeUndone", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
