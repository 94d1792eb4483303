Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Public Module Resources
        
        '''<summary>
        '''  Looks up a localized string similar to Exhalation.
        '''</summary>
        Public ReadOnly Property Exhalation() As String
            Get
                Return ResourceManager.GetString("Exhalation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Exhaust.
        '''</summary>
        Public ReadOnly Property Exhaust() As String
            Get
                Return ResourceManager.GetString("Exhaust", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to An existing monitoring station &apos;{0}&apos; exist with a different location &apos;{1}&apos; the location will be ignored and the existing location used every time the function is used. If you want to overwrite it delete the station first and then use the save function..
        '''</summary>
        Public ReadOnly Property ExistingStationFound() As String
            Get
                Return ResourceManager.GetString("ExistingStationFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Exit Airway.
        '''</summary>
        Public ReadOnly Property ExitAirway() As String
            Get
                Return ResourceManager.GetString("ExitAirway", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Exit Coordinates.
        '''</summary>
        Public ReadOnly Property ExitCoordinates() As String
            Get
                Return ResourceManager.GetString("ExitCoordinates", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Exit Losses.
        '''</summary>
        Public ReadOnly Property ExitLosses() As String
            Get
                Return ResourceManager.GetString("ExitLosses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Exit Name.
        '''</summary>
        Public ReadOnly Property ExitName() As String
            Get
                Return ResourceManager.GetString("ExitName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The name of the Exit.
        '''</summary>
        Public ReadOnly Property ExitNameToolTip() As String
            Get
                Return ResourceManager.GetString("ExitNameToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to X Location.
        '''</summary>
        Public ReadOnly Property ExitXTooltip() As String
            Get
                Return ResourceManager.GetString("ExitXTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Y Location.
        '''</summary>
        Public ReadOnly Property ExitYTooltip() As String
            Get
                Return ResourceManager.GetString("ExitYTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Z Location.
        '''</summary>
        Public ReadOnly Property ExitZTooltip() As String
            Get
                Return ResourceManager.GetString("ExitZTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Expiry Date.
        '''</summary>
        Public ReadOnly Property ExpiryDate() As String
            Get
                Return ResourceManager.GetString("ExpiryDate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Explosion_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Explosion_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ExplosionGreyScale_2024_512R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ExplosionGreyScale_2024_512R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Explosive.
        '''</summary>
        Public ReadOnly Property Explosive() As String
            Get
                Return ResourceManager.GetString("Explosive", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Explosive Amount.
        '''</summary>
        Public ReadOnly Property ExplosiveAmount() As String
            Get
                Return ResourceManager.GetString("ExplosiveAmount", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Explosive if diluted.
        '''</summary>
        Public ReadOnly Property ExplosiveIfDiluted() As String
            Get
                Return ResourceManager.GetString("ExplosiveIfDiluted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Explosive Type.
        '''</summary>
        Public ReadOnly Property ExplosiveType() As String
            Get
                Return ResourceManager.GetString("ExplosiveType", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Exposed Surface.
        '''</summary>
        Public ReadOnly Property ExposedSurface() As String
            Get
                Return ResourceManager.GetString("ExposedSurface", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to External Heat/Cooling Sources.
        '''</summary>
        Public ReadOnly Property ExternalHeatOrCoolingSources() As String
            Get
                Return ResourceManager.GetString("ExternalHeatOrCoolingSources", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Extra-reduced.
        '''</summary>
        Public ReadOnly Property ExtraReduced() As String
            Get
                Return ResourceManager.GetString("ExtraReduced", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 1000 ft.
        '''</summary>
        Public ReadOnly Property F1000ft() As String
            Get
                Return ResourceManager.GetString("F1000ft", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to F2 Cycle.
        '''</summary>
        Public ReadOnly Property F2Cycle() As String
            Get
                Return ResourceManager.GetString("F2Cycle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to F2 Toggle.
        '''</summary>
        Public ReadOnly Property F2Toggle() As String
            Get
                Return ResourceManager.GetString("F2Toggle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Face Advance.
        '''</summary>
        Public ReadOnly Property FaceAdvance() As String
            Get
                Return ResourceManager.GetString("FaceAdvance", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Failed.
        '''</summary>
        Public ReadOnly Property Failed() As String
            Get
                Return ResourceManager.GetString("Failed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to failed post epa simulation.
        '''</summary>
        Public ReadOnly Property FailedPostEPASimulation() As String
            Get
                Return ResourceManager.GetString("FailedPostEPASimulation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Failure.
        '''</summary>
        Public ReadOnly Property Failure() As String
            Get
                Return ResourceManager.GetString("Failure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fairly Rough Duct.
        '''</summary>
        Public ReadOnly Property FairlyRoughDuct() As String
            Get
                Return ResourceManager.GetString("FairlyRoughDuct", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fairly Smooth Duct.
        '''</summary>
        Public ReadOnly Property FairlySmoothDuct() As String
            Get
                Return ResourceManager.GetString("FairlySmoothDuct", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan.
        '''</summary>
        Public ReadOnly Property Fan() As String
            Get
                Return ResourceManager.GetString("Fan", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Capital Component.
        '''</summary>
        Public ReadOnly Property FanCapitalComponent() As String
            Get
                Return ResourceManager.GetString("FanCapitalComponent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Purchase Cost.
        '''</summary>
        Public ReadOnly Property FanCapitalSavings() As String
            Get
                Return ResourceManager.GetString("FanCapitalSavings", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Characteristics such as fan curves, operating points and efficiencies.
        '''</summary>
        Public ReadOnly Property FanCharacteristicsSuchAsFanCurvesOperatingPointsEfficiencies() As String
            Get
                Return ResourceManager.GetString("FanCharacteristicsSuchAsFanCurvesOperatingPointsEfficiencies", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Controller.
        '''</summary>
        Public ReadOnly Property FanController() As String
            Get
                Return ResourceManager.GetString("FanController", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Cost per KW.
        '''</summary>
        Public ReadOnly Property FanCostPerKW() As String
            Get
                Return ResourceManager.GetString("FanCostPerKW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Cost.
        '''</summary>
        Public ReadOnly Property FanCostPerKW1() As String
            Get
                Return ResourceManager.GetString("FanCostPerKW1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Curve.
        '''</summary>
        Public ReadOnly Property FanCurve() As String
            Get
                Return ResourceManager.GetString("FanCurve", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Curve.
        '''</summary>
        Public ReadOnly Property FanCurve1() As String
            Get
                Return ResourceManager.GetString("FanCurve1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Curves Correct.
        '''</summary>
        Public ReadOnly Property FanCurvesCorrect() As String
            Get
                Return ResourceManager.GetString("FanCurvesCorrect", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Shafts fan curve which can be set to Default=Primary, Reverse, Infinite or User (Per Fan) Custom.
        '''</summary>
        Public ReadOnly Property FanCurveTooltip() As String
            Get
                Return ResourceManager.GetString("FanCurveTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Custom Curve Value.
        '''</summary>
        Public ReadOnly Property FanCustomCurveValue() As String
            Get
                Return ResourceManager.GetString("FanCustomCurveValue", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Data.
        '''</summary>
        Public ReadOnly Property FanData() As String
            Get
                Return ResourceManager.GetString("FanData", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Database.
        '''</summary>
        Public ReadOnly Property FanDatabase() As String
            Get
                Return ResourceManager.GetString("FanDatabase", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Database default size is smaller than the file size!.
        '''</summary>
        Public ReadOnly Property FanDatabaseDefaultSizeIsSmallerThanTheFileSize() As String
            Get
                Return ResourceManager.GetString("FanDatabaseDefaultSizeIsSmallerThanTheFileSize", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Direction of the.
        '''</summary>
        Public ReadOnly Property FanDirection() As String
            Get
                Return ResourceManager.GetString("FanDirection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The fan discharge exit diameter or area has not been entered.
        '''</summary>
        Public ReadOnly Property FanDischargeExitDiameterOrAreaHasNotBeenEntered() As String
            Get
                Return ResourceManager.GetString("FanDischargeExitDiameterOrAreaHasNotBeenEntered", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Discharge Flow.
        '''</summary>
        Public ReadOnly Property FanDischargeFlow() As String
            Get
                Return ResourceManager.GetString("FanDischargeFlow", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Efficiency.
        '''</summary>
        Public ReadOnly Property FanEfficiency() As String
            Get
                Return ResourceManager.GetString("FanEfficiency", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Efficiency Losses.
        '''</summary>
        Public ReadOnly Property FanEfficiencyLosses() As String
            Get
                Return ResourceManager.GetString("FanEfficiencyLosses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Electrical Power Input.
        '''</summary>
        Public ReadOnly Property FanElectricalPowerInput() As String
            Get
                Return ResourceManager.GetString("FanElectricalPowerInput", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan evases are set as either a pitot pair recording, flow rate or discharge diameter in the fan datasheet not in the premise the following fans have been so identified.
        '''</summary>
        Public ReadOnly Property FanEvasesMustBeEitherSetAsADischargeDiameterInTheFan() As String
            Get
                Return ResourceManager.GetString("FanEvasesMustBeEitherSetAsADischargeDiameterInTheFan", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Evases Used.
        '''</summary>
        Public ReadOnly Property FanEvasesUsed() As String
            Get
                Return ResourceManager.GetString("FanEvasesUsed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Excluded. Check fan to re-include.
        '''</summary>
        Public ReadOnly Property FanExcluded() As String
            Get
                Return ResourceManager.GetString("FanExcluded", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The fan exit velocity is very high, consider changing the exit duct diameter to one higher than the manifold duct.
        '''</summary>
        Public ReadOnly Property FanExitVelocityTooHighCheckDiameter2() As String
            Get
                Return ResourceManager.GetString("FanExitVelocityTooHighCheckDiameter2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan (F).
        '''</summary>
        Public ReadOnly Property FanF() As String
            Get
                Return ResourceManager.GetString("FanF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Purchase Cost.
        '''</summary>
        Public ReadOnly Property FanFixCost() As String
            Get
                Return ResourceManager.GetString("FanFixCost", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan/Fix Heats.
        '''</summary>
        Public ReadOnly Property FanFixHeatSources() As String
            Get
                Return ResourceManager.GetString("FanFixHeatSources", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan/Fix Efficiency.
        '''</summary>
        Public ReadOnly Property FanFixTotalEfficiency() As String
            Get
                Return ResourceManager.GetString("FanFixTotalEfficiency", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The efficiency of the Fixed Speed Fan Industrial System as it drives the air horsepower delivered to the exit.
        '''</summary>
        Public ReadOnly Property FanFixTotalEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("FanFixTotalEfficiencyDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan/Fix Type.
        '''</summary>
        Public ReadOnly Property FanFixType() As String
            Get
                Return ResourceManager.GetString("FanFixType", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FanIcon_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FanIcon_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property fanIcon32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fanIcon32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property fanIcon48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fanIcon48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Identifier.
        '''</summary>
        Public ReadOnly Property FanIdentifier() As String
            Get
                Return ResourceManager.GetString("FanIdentifier", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Identifiers can only be created on Single Fans, multi fans were skipped.
        '''</summary>
        Public ReadOnly Property FanIdentifiersCanOnlyBeCreatedOnSingleFansMultiFansWereSkipped() As String
            Get
                Return ResourceManager.GetString("FanIdentifiersCanOnlyBeCreatedOnSingleFansMultiFansWereSkipped", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Type in a unique name you will recognise later.  The Fan Identifier names are used to identity the fan in the database and in various pull down menu&apos;s, if they are not supplied the Fan Model is used as the default ID.
        '''</summary>
        Public ReadOnly Property FanIdentifierTooltip() As String
            Get
                Return ResourceManager.GetString("FanIdentifierTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Input Power.
        '''</summary>
        Public ReadOnly Property FanInputPower() As String
            Get
                Return ResourceManager.GetString("FanInputPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Interpolation Failed. Review the Log File for more information..
        '''</summary>
        Public ReadOnly Property FanInterpInterpolationFailed() As String
            Get
                Return ResourceManager.GetString("FanInterpInterpolationFailed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Interpolation Failed. Review the Log File for more information..
        '''</summary>
        Public ReadOnly Property FanInterpNoNumbers() As String
            Get
                Return ResourceManager.GetString("FanInterpNoNumbers", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Interpolation Failed. Review the Log File for more information..
        '''</summary>
        Public ReadOnly Property FanInterpOutsideRange() As String
            Get
                Return ResourceManager.GetString("FanInterpOutsideRange", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Efficiency.
        '''</summary>
        Public ReadOnly Property fanloss() As String
            Get
                Return ResourceManager.GetString("fanloss", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Total efficiency of fan including impeller, shaft, belt, gearbox and motor..
        '''</summary>
        Public ReadOnly Property fanlossDescription() As String
            Get
                Return ResourceManager.GetString("fanlossDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Losses.
        '''</summary>
        Public ReadOnly Property FanLosses() As String
            Get
                Return ResourceManager.GetString("FanLosses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Model.
        '''</summary>
        Public ReadOnly Property FanModel() As String
            Get
                Return ResourceManager.GetString("FanModel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Default Model sets the correct fan curve against the selected fan model name for the Simulation..
        '''</summary>
        Public ReadOnly Property FanModelTooltip() As String
            Get
                Return ResourceManager.GetString("FanModelTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Motor Capacity exceeded.
        '''</summary>
        Public ReadOnly Property FanMotorCapacityExceeded() As String
            Get
                Return ResourceManager.GetString("FanMotorCapacityExceeded", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Motor Current.
        '''</summary>
        Public ReadOnly Property FanMotorCurrent() As String
            Get
                Return ResourceManager.GetString("FanMotorCurrent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The fan motor&apos;s estimated efficiency based on manufacturer&apos;s efficiency curves or legislatively enforced standards..
        '''</summary>
        Public ReadOnly Property FanMotorEfficiency() As String
            Get
                Return ResourceManager.GetString("FanMotorEfficiency", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The efficiency of the Fixed Speed Fan Industrial System as it drives the shaft power.
        '''</summary>
        Public ReadOnly Property FanMotorEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("FanMotorEfficiencyDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Motor Electrical Phases.
        '''</summary>
        Public ReadOnly Property FanMotorElectricalPhases() As String
            Get
                Return ResourceManager.GetString("FanMotorElectricalPhases", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Frame.
        '''</summary>
        Public ReadOnly Property FanMotorPowerFactor() As String
            Get
                Return ResourceManager.GetString("FanMotorPowerFactor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Motor Voltage.
        '''</summary>
        Public ReadOnly Property FanMotorVoltage() As String
            Get
                Return ResourceManager.GetString("FanMotorVoltage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Not Found.
        '''</summary>
        Public ReadOnly Property FanNotFound() As String
            Get
                Return ResourceManager.GetString("FanNotFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Off.
        '''</summary>
        Public ReadOnly Property FanOff() As String
            Get
                Return ResourceManager.GetString("FanOff", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan On.
        '''</summary>
        Public ReadOnly Property FanOn() As String
            Get
                Return ResourceManager.GetString("FanOn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Operating.
        '''</summary>
        Public ReadOnly Property FanOperating() As String
            Get
                Return ResourceManager.GetString("FanOperating", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan/Fix Power Cost.
        '''</summary>
        Public ReadOnly Property FanOrFixPowerCost() As String
            Get
                Return ResourceManager.GetString("FanOrFixPowerCost", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Peak Pressure (Pa).
        '''</summary>
        Public ReadOnly Property FanPeakPressure() As String
            Get
                Return ResourceManager.GetString("FanPeakPressure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Peak Resistance Coefficient.
        '''</summary>
        Public ReadOnly Property FanPeakResistance() As String
            Get
                Return ResourceManager.GetString("FanPeakResistance", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Points Error..
        '''</summary>
        Public ReadOnly Property FanPointsError() As String
            Get
                Return ResourceManager.GetString("FanPointsError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Input Power.
        '''</summary>
        Public ReadOnly Property FanPower() As String
            Get
                Return ResourceManager.GetString("FanPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Power.
        '''</summary>
        Public ReadOnly Property FanPower1() As String
            Get
                Return ResourceManager.GetString("FanPower1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Power Length.
        '''</summary>
        Public ReadOnly Property FanPowerLength() As String
            Get
                Return ResourceManager.GetString("FanPowerLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Pressure.
        '''</summary>
        Public ReadOnly Property FanPressure() As String
            Get
                Return ResourceManager.GetString("FanPressure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Pressure Curve.
        '''</summary>
        Public ReadOnly Property FanPressureCurve() As String
            Get
                Return ResourceManager.GetString("FanPressureCurve", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The fan pressure pressure-volume relationship which can be set to Default=Primary, Reverse, Infinite or User (Per Fan) Custom.
        '''</summary>
        Public ReadOnly Property FanPressureCurveTooltip() As String
            Get
                Return ResourceManager.GetString("FanPressureCurveTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Pressure Method.
        '''</summary>
        Public ReadOnly Property FanPressureMethod() As String
            Get
                Return ResourceManager.GetString("FanPressureMethod", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure Simulation Type.
        '''</summary>
        Public ReadOnly Property FanPressureSimType() As String
            Get
                Return ResourceManager.GetString("FanPressureSimType", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Input pre EPA Data, EPA Output post EPA Data.
        '''</summary>
        Public ReadOnly Property FanPressureSimTypeDescription() As String
            Get
                Return ResourceManager.GetString("FanPressureSimTypeDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Is the fan a Primary, Secondary or Booster fan, this may be left blank when it is a buried auxilliary booster fan,.
        '''</summary>
        Public ReadOnly Property FanPrimarySecondaryTooltip() As String
            Get
                Return ResourceManager.GetString("FanPrimarySecondaryTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan (R).
        '''</summary>
        Public ReadOnly Property FanR() As String
            Get
                Return ResourceManager.GetString("FanR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Recommendation Factor.
        '''</summary>
        Public ReadOnly Property FanRecommendationFactor() As String
            Get
                Return ResourceManager.GetString("FanRecommendationFactor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the Recommendation Factor for the Fan it will be used as a relative measure of preference the higher the number the more likely Chasm will place this fan in a list selected by a relative ranking.
        '''</summary>
        Public ReadOnly Property FanRecommendationFactorDescription() As String
            Get
                Return ResourceManager.GetString("FanRecommendationFactorDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Required.
        '''</summary>
        Public ReadOnly Property FanRequired() As String
            Get
                Return ResourceManager.GetString("FanRequired", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Reverse.
        '''</summary>
        Public ReadOnly Property FanReverse() As String
            Get
                Return ResourceManager.GetString("FanReverse", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Factor.
        '''</summary>
        Public ReadOnly Property FanReversePFactor() As String
            Get
                Return ResourceManager.GetString("FanReversePFactor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the power factor for the fan when it is reversing. This is used to compute the correct power consumption of the fan if it is operating when it is supposed to be stopped..
        '''</summary>
        Public ReadOnly Property FanReversePFactorDescription() As String
            Get
                Return ResourceManager.GetString("FanReversePFactorDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Q Factor.
        '''</summary>
        Public ReadOnly Property FanReverseQFactor() As String
            Get
                Return ResourceManager.GetString("FanReverseQFactor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set the flow factor for the fan when it is reversing. This is used to compute the correct flow rate of the fan if it is operating when it is supposed to be stopped.
        '''</summary>
        Public ReadOnly Property FanReverseQFactorDescription() As String
            Get
                Return ResourceManager.GetString("FanReverseQFactorDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Rotor Options.
        '''</summary>
        Public ReadOnly Property FanRotorOptions() As String
            Get
                Return ResourceManager.GetString("FanRotorOptions", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Run as Jetfan.
        '''</summary>
        Public ReadOnly Property FanRunAsJetFan() As String
            Get
                Return ResourceManager.GetString("FanRunAsJetFan", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fans.
        '''</summary>
        Public ReadOnly Property Fans() As String
            Get
                Return ResourceManager.GetString("Fans", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fans And Fixes.
        '''</summary>
        Public ReadOnly Property FansAndFixes() As String
            Get
                Return ResourceManager.GetString("FansAndFixes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fans have been correctly set in Series Parallel.
        '''</summary>
        Public ReadOnly Property FansCorrectlySetInSeriesParallel() As String
            Get
                Return ResourceManager.GetString("FansCorrectlySetInSeriesParallel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fans merged to existing database.
        '''</summary>
        Public ReadOnly Property FansMergedToExistingDatabase() As String
            Get
                Return ResourceManager.GetString("FansMergedToExistingDatabase", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fans operating within their curve limits.
        '''</summary>
        Public ReadOnly Property FansOpeartingWithinCurveLimits() As String
            Get
                Return ResourceManager.GetString("FansOpeartingWithinCurveLimits", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fans are operating efficiently.
        '''</summary>
        Public ReadOnly Property FansOperatingEfficiently() As String
            Get
                Return ResourceManager.GetString("FansOperatingEfficiently", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to no fans or fixes are present which may be restricted.
        '''</summary>
        Public ReadOnly Property FanSOrFixesArePresentWhichMayBeRestricted() As String
            Get
                Return ResourceManager.GetString("FanSOrFixesArePresentWhichMayBeRestricted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Speed.
        '''</summary>
        Public ReadOnly Property FanSpeed() As String
            Get
                Return ResourceManager.GetString("FanSpeed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Speed (Hz).
        '''</summary>
        Public ReadOnly Property FanSpeedHz() As String
            Get
                Return ResourceManager.GetString("FanSpeedHz", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Speed.
        '''</summary>
        Public ReadOnly Property FanSpeedRPM() As String
            Get
                Return ResourceManager.GetString("FanSpeedRPM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Stage Options.
        '''</summary>
        Public ReadOnly Property FanStageOptions() As String
            Get
                Return ResourceManager.GetString("FanStageOptions", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Stall.
        '''</summary>
        Public ReadOnly Property FanStalled() As String
            Get
                Return ResourceManager.GetString("FanStalled", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Stalls Duct Length.
        '''</summary>
        Public ReadOnly Property FanStallsDuctLength() As String
            Get
                Return ResourceManager.GetString("FanStallsDuctLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Static Across Wall.
        '''</summary>
        Public ReadOnly Property FanStaticAcrossWall() As String
            Get
                Return ResourceManager.GetString("FanStaticAcrossWall", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Static Pressure.
        '''</summary>
        Public ReadOnly Property FanStaticPressure() As String
            Get
                Return ResourceManager.GetString("FanStaticPressure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Status.
        '''</summary>
        Public ReadOnly Property FanStatus() As String
            Get
                Return ResourceManager.GetString("FanStatus", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property fanTest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fanTest", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Total Pressure.
        '''</summary>
        Public ReadOnly Property FanTotalPressure() As String
            Get
                Return ResourceManager.GetString("FanTotalPressure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fan Velocity Pressure.
        '''</summary>
        Public ReadOnly Property FanVelocityPressure() As String
            Get
                Return ResourceManager.GetString("FanVelocityPressure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fast.
        '''</summary>
        Public ReadOnly Property Fast() As String
            Get
                Return ResourceManager.GetString("Fast", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Favourite.
        '''</summary>
        Public ReadOnly Property Favourite() As String
            Get
                Return ResourceManager.GetString("Favourite", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to February.
        '''</summary>
        Public ReadOnly Property February() As String
            Get
                Return ResourceManager.GetString("February", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fence the Image to define the graph only region.
        '''</summary>
        Public ReadOnly Property FenceTheImageToDefineTheGraphOnlyRegion() As String
            Get
                Return ResourceManager.GetString("FenceTheImageToDefineTheGraphOnlyRegion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Fibreglass.
        '''</summary>
        Public ReadOnly Property Fibreglass() As String
            Get
                Return ResourceManager.GetString("Fibreglass", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Did Not Save Exiting File Saving Routine.
        '''</summary>
        Public ReadOnly Property FileDidNotSaveExitingFileSavingRoutine() As String
            Get
                Return ResourceManager.GetString("FileDidNotSaveExitingFileSavingRoutine", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Does Not Exist.
        '''</summary>
        Public ReadOnly Property FileDoesNotExist() As String
            Get
                Return ResourceManager.GetString("FileDoesNotExist", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Does Not Have A Unique Airway Indentify Number Column.
        '''</summary>
        Public ReadOnly Property FileDoesNotHaveAUniqueAirwayIndentifyNumberColumn() As String
            Get
                Return ResourceManager.GetString("FileDoesNotHaveAUniqueAirwayIndentifyNumberColumn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Format Not Supported.
        '''</summary>
        Public ReadOnly Property FileFormatNotSupported() As String
            Get
                Return ResourceManager.GetString("FileFormatNotSupported", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File is invalid or does not have a column for the Script Event Number.
        '''</summary>
        Public ReadOnly Property FileIsInvalidOrDoesNotHaveAColumnForTheScriptEventNumber() As String
            Get
                Return ResourceManager.GetString("FileIsInvalidOrDoesNotHaveAColumnForTheScriptEventNumber", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Is Locked Or Inaccessible Cannot Open File.
        '''</summary>
        Public ReadOnly Property FileIsLockedOrInaccessibleCannotOpenFile() As String
            Get
                Return ResourceManager.GetString("FileIsLockedOrInaccessibleCannotOpenFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Load Failed..
        '''</summary>
        Public ReadOnly Property FileLoadFailed() As String
            Get
                Return ResourceManager.GetString("FileLoadFailed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Not Found.
        '''</summary>
        Public ReadOnly Property FileNotFound() As String
            Get
                Return ResourceManager.GetString("FileNotFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The file has not been saved since last modified, do you wish to save now?.
        '''</summary>
        Public ReadOnly Property FileNotSavedDoYouWishToSave() As String
            Get
                Return ResourceManager.GetString("FileNotSavedDoYouWishToSave", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property FileSaveError() As String
            Get
                Return ResourceManager.GetString("FileSaveError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Save Failed..
        '''</summary>
        Public ReadOnly Property FileSaveFailed() As String
            Get
                Return ResourceManager.GetString("FileSaveFailed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Settings.
        '''</summary>
        Public ReadOnly Property FileSettings() As String
            Get
                Return ResourceManager.GetString("FileSettings", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File.
        '''</summary>
        Public ReadOnly Property FileTitle() As String
            Get
                Return ResourceManager.GetString("FileTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Unavailable.
        '''</summary>
        Public ReadOnly Property FileUnavailable() As String
            Get
                Return ResourceManager.GetString("FileUnavailable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Version Appears To Be Incompatible With Your Current Version An Upgrade May Be Required.
        '''</summary>
        Public ReadOnly Property FileVersionAppearsToBeIncompatibleWithYourCurrentVersionAnUpgradeMayBeRequired() As String
            Get
                Return ResourceManager.GetString("FileVersionAppearsToBeIncompatibleWithYourCurrentVersionAnUpgradeMayBeRequired", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to File Version May Not Be Supported.
        '''</summary>
        Public ReadOnly Property FileVersionMayNotBeSupported() As String
            Get
                Return ResourceManager.GetString("FileVersionMayNotBeSupported", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Fill_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fill_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
