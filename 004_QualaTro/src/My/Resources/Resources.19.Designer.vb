Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Looks up a localized string similar to Round Bend (RW=0.1m).
        '''</summary>
        Public ReadOnly Property presetDRoundRD01() As String
            Get
                Return ResourceManager.GetString("presetDRoundRD01", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Bend (RW=1m).
        '''</summary>
        Public ReadOnly Property presetDRoundRD1() As String
            Get
                Return ResourceManager.GetString("presetDRoundRD1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Rounded Bend (RW=1m).
        '''</summary>
        Public ReadOnly Property presetDRoundRoundedBendRW1() As String
            Get
                Return ResourceManager.GetString("presetDRoundRoundedBendRW1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Rounded (RW=0.1m).
        '''</summary>
        Public ReadOnly Property presetDRoundRoundedRW01() As String
            Get
                Return ResourceManager.GetString("presetDRoundRoundedRW01", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Rounded (RW=0.12m).
        '''</summary>
        Public ReadOnly Property presetDRoundRoundedRW012() As String
            Get
                Return ResourceManager.GetString("presetDRoundRoundedRW012", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Rounded (RW=1.2m).
        '''</summary>
        Public ReadOnly Property presetDRoundRoundedRW12() As String
            Get
                Return ResourceManager.GetString("presetDRoundRoundedRW12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Sharp Bend (RW=1m).
        '''</summary>
        Public ReadOnly Property presetDRoundSharpBendRW1() As String
            Get
                Return ResourceManager.GetString("presetDRoundSharpBendRW1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Sharp (RW=0.1m).
        '''</summary>
        Public ReadOnly Property presetDRoundSharpRW01() As String
            Get
                Return ResourceManager.GetString("presetDRoundSharpRW01", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Sharp (RW=0.12m).
        '''</summary>
        Public ReadOnly Property presetDRoundSharpRW012() As String
            Get
                Return ResourceManager.GetString("presetDRoundSharpRW012", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Round Sharp (RW=1.2m).
        '''</summary>
        Public ReadOnly Property presetDRoundSharpRW12() As String
            Get
                Return ResourceManager.GetString("presetDRoundSharpRW12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Rounded Bend (RW=0.5m).
        '''</summary>
        Public ReadOnly Property presetDSquareBendRoundedRW05() As String
            Get
                Return ResourceManager.GetString("presetDSquareBendRoundedRW05", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Rounded Bend (RW=0.52m).
        '''</summary>
        Public ReadOnly Property presetDSquareRoundedBendRW052() As String
            Get
                Return ResourceManager.GetString("presetDSquareRoundedBendRW052", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Rounded Bend (RW=1m).
        '''</summary>
        Public ReadOnly Property presetDSquareRoundedBendRW1() As String
            Get
                Return ResourceManager.GetString("presetDSquareRoundedBendRW1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Rounded Bend (RW=1.2m).
        '''</summary>
        Public ReadOnly Property presetDSquareRoundedBendRW12() As String
            Get
                Return ResourceManager.GetString("presetDSquareRoundedBendRW12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Rounded (RW=0.5m).
        '''</summary>
        Public ReadOnly Property presetDSquareRW05() As String
            Get
                Return ResourceManager.GetString("presetDSquareRW05", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Rounded (RW=1m).
        '''</summary>
        Public ReadOnly Property presetDSquareRW1() As String
            Get
                Return ResourceManager.GetString("presetDSquareRW1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Sharp Bend (RW=0.5m).
        '''</summary>
        Public ReadOnly Property presetDSquareSharpBendRW05() As String
            Get
                Return ResourceManager.GetString("presetDSquareSharpBendRW05", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Sharp Bend (RW=0.52m).
        '''</summary>
        Public ReadOnly Property presetDSquareSharpBendRW052() As String
            Get
                Return ResourceManager.GetString("presetDSquareSharpBendRW052", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Sharp Bend (RW=1m).
        '''</summary>
        Public ReadOnly Property presetDSquareSharpBendRW1() As String
            Get
                Return ResourceManager.GetString("presetDSquareSharpBendRW1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Square Sharp Bend (RW=1.2m).
        '''</summary>
        Public ReadOnly Property presetDSquareSharpBendRW12() As String
            Get
                Return ResourceManager.GetString("presetDSquareSharpBendRW12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Dunite.
        '''</summary>
        Public ReadOnly Property presetDunite() As String
            Get
                Return ResourceManager.GetString("presetDunite", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Electric Truck (300 kW, 30).
        '''</summary>
        Public ReadOnly Property presetElectricTruck300kW30() As String
            Get
                Return ResourceManager.GetString("presetElectricTruck300kW30", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Flexible.
        '''</summary>
        Public ReadOnly Property presetFlexibleDuct() As String
            Get
                Return ResourceManager.GetString("presetFlexibleDuct", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Gabbro.
        '''</summary>
        Public ReadOnly Property presetGabbro() As String
            Get
                Return ResourceManager.GetString("presetGabbro", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Gneiss.
        '''</summary>
        Public ReadOnly Property presetGneiss() As String
            Get
                Return ResourceManager.GetString("presetGneiss", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Good Door.
        '''</summary>
        Public ReadOnly Property presetGoodDoor() As String
            Get
                Return ResourceManager.GetString("presetGoodDoor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Good Seal.
        '''</summary>
        Public ReadOnly Property presetGoodSeal() As String
            Get
                Return ResourceManager.GetString("presetGoodSeal", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Granite.
        '''</summary>
        Public ReadOnly Property presetGranite() As String
            Get
                Return ResourceManager.GetString("presetGranite", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Large (High Pressure) Auxiliary Fan.
        '''</summary>
        Public ReadOnly Property presetLargeAuxiliaryFan() As String
            Get
                Return ResourceManager.GetString("presetLargeAuxiliaryFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Leaky Door.
        '''</summary>
        Public ReadOnly Property presetLeakyDoor() As String
            Get
                Return ResourceManager.GetString("presetLeakyDoor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Limestone.
        '''</summary>
        Public ReadOnly Property presetLimestone() As String
            Get
                Return ResourceManager.GetString("presetLimestone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Magnetite.
        '''</summary>
        Public ReadOnly Property presetMagnetite() As String
            Get
                Return ResourceManager.GetString("presetMagnetite", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Main Exhaust Fan.
        '''</summary>
        Public ReadOnly Property presetMainExhaustFan() As String
            Get
                Return ResourceManager.GetString("presetMainExhaustFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Marble.
        '''</summary>
        Public ReadOnly Property presetMarble() As String
            Get
                Return ResourceManager.GetString("presetMarble", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Poor Seal.
        '''</summary>
        Public ReadOnly Property presetPoorSeal() As String
            Get
                Return ResourceManager.GetString("presetPoorSeal", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Potash.
        '''</summary>
        Public ReadOnly Property presetPotash() As String
            Get
                Return ResourceManager.GetString("presetPotash", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Note that the preset profiles that come with {0} cannot be deleted..
        '''</summary>
        Public ReadOnly Property PresetProfilesCannotBeDeleted() As String
            Get
                Return ResourceManager.GetString("PresetProfilesCannotBeDeleted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pump Station (300kW, Electric, 90 Efficient).
        '''</summary>
        Public ReadOnly Property presetPumpStation300kWElectric90Efficient() As String
            Get
                Return ResourceManager.GetString("presetPumpStation300kWElectric90Efficient", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Quartzite.
        '''</summary>
        Public ReadOnly Property presetQuartzite() As String
            Get
                Return ResourceManager.GetString("presetQuartzite", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Raise Bored Airway.
        '''</summary>
        Public ReadOnly Property presetRaiseBoredAirway() As String
            Get
                Return ResourceManager.GetString("presetRaiseBoredAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Refrigeration Plant (500kW Rated).
        '''</summary>
        Public ReadOnly Property presetRefrigerationPlant500kWR() As String
            Get
                Return ResourceManager.GetString("presetRefrigerationPlant500kWR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Resistance.
        '''</summary>
        Public ReadOnly Property PresetResistance() As String
            Get
                Return ResourceManager.GetString("PresetResistance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Rock Salt.
        '''</summary>
        Public ReadOnly Property presetRockSalt() As String
            Get
                Return ResourceManager.GetString("presetRockSalt", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Rough Blasted.
        '''</summary>
        Public ReadOnly Property presetRoughBlasted() As String
            Get
                Return ResourceManager.GetString("presetRoughBlasted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Presets.
        '''</summary>
        Public ReadOnly Property Presets() As String
            Get
                Return ResourceManager.GetString("Presets", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sandstone.
        '''</summary>
        Public ReadOnly Property presetSandstone() As String
            Get
                Return ResourceManager.GetString("presetSandstone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Shale.
        '''</summary>
        Public ReadOnly Property presetShale() As String
            Get
                Return ResourceManager.GetString("presetShale", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Small (Low Pressure) Auxiliary Fan.
        '''</summary>
        Public ReadOnly Property presetSmallAuxiliaryFan() As String
            Get
                Return ResourceManager.GetString("presetSmallAuxiliaryFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Smooth Blasted.
        '''</summary>
        Public ReadOnly Property presetSmoothBlasted() As String
            Get
                Return ResourceManager.GetString("presetSmoothBlasted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Timbered Airway.
        '''</summary>
        Public ReadOnly Property presetTimberedAirway() As String
            Get
                Return ResourceManager.GetString("presetTimberedAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Preset Values.
        '''</summary>
        Public ReadOnly Property PresetValues() As String
            Get
                Return ResourceManager.GetString("PresetValues", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Very Rough Blasted.
        '''</summary>
        Public ReadOnly Property presetVeryRoughBlasted() As String
            Get
                Return ResourceManager.GetString("presetVeryRoughBlasted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Press ESCAPE to cancel..
        '''</summary>
        Public ReadOnly Property PressESCAPEToCancel() As String
            Get
                Return ResourceManager.GetString("PressESCAPEToCancel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Press the video button to stop recording..
        '''</summary>
        Public ReadOnly Property PressTheVideoButtonToStopRecording() As String
            Get
                Return ResourceManager.GetString("PressTheVideoButtonToStopRecording", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure.
        '''</summary>
        Public ReadOnly Property Pressure() As String
            Get
                Return ResourceManager.GetString("Pressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to P.
        '''</summary>
        Public ReadOnly Property Pressure1() As String
            Get
                Return ResourceManager.GetString("Pressure1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Above Falling Rock (Pa).
        '''</summary>
        Public ReadOnly Property PressureAboveFallingRock() As String
            Get
                Return ResourceManager.GetString("PressureAboveFallingRock", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Atmos..
        '''</summary>
        Public ReadOnly Property PressureAtmos() As String
            Get
                Return ResourceManager.GetString("PressureAtmos", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Blast (kPa).
        '''</summary>
        Public ReadOnly Property PressureBlast() As String
            Get
                Return ResourceManager.GetString("PressureBlast", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Corrected to Surface RL Equivalent.
        '''</summary>
        Public ReadOnly Property PressureCorrectedToSurfaceRLEquivalent() As String
            Get
                Return ResourceManager.GetString("PressureCorrectedToSurfaceRLEquivalent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Data.
        '''</summary>
        Public ReadOnly Property PressureData() As String
            Get
                Return ResourceManager.GetString("PressureData", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Differential.
        '''</summary>
        Public ReadOnly Property PressureDifferential() As String
            Get
                Return ResourceManager.GetString("PressureDifferential", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Exceeds Strength.
        '''</summary>
        Public ReadOnly Property PressureExceedsStrength() As String
            Get
                Return ResourceManager.GetString("PressureExceedsStrength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Loss.
        '''</summary>
        Public ReadOnly Property PressureLoss() As String
            Get
                Return ResourceManager.GetString("PressureLoss", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Losses.
        '''</summary>
        Public ReadOnly Property PressureLosses() As String
            Get
                Return ResourceManager.GetString("PressureLosses", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Loss Summary.
        '''</summary>
        Public ReadOnly Property PressureLossSummary() As String
            Get
                Return ResourceManager.GetString("PressureLossSummary", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure on a Regulator.
        '''</summary>
        Public ReadOnly Property PressureOnARegulator() As String
            Get
                Return ResourceManager.GetString("PressureOnARegulator", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure (Pa).
        '''</summary>
        Public ReadOnly Property PressureP() As String
            Get
                Return ResourceManager.GetString("PressureP", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Piston Effect.
        '''</summary>
        Public ReadOnly Property PressurePistonEffect() As String
            Get
                Return ResourceManager.GetString("PressurePistonEffect", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Piston Effect Length.
        '''</summary>
        Public ReadOnly Property PressurePistonEffectLength() As String
            Get
                Return ResourceManager.GetString("PressurePistonEffectLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Piston Effect Vehicles.
        '''</summary>
        Public ReadOnly Property PressurePistonEffectVehicles() As String
            Get
                Return ResourceManager.GetString("PressurePistonEffectVehicles", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Relative Static.
        '''</summary>
        Public ReadOnly Property PressureRelativeStatic() As String
            Get
                Return ResourceManager.GetString("PressureRelativeStatic", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Required for Fan or Fixed Airway.
        '''</summary>
        Public ReadOnly Property PressureRequiredForFanOrFixedAirway() As String
            Get
                Return ResourceManager.GetString("PressureRequiredForFanOrFixedAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure Sensors.
        '''</summary>
        Public ReadOnly Property PressureSensors() As String
            Get
                Return ResourceManager.GetString("PressureSensors", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This is the air pressure..
        '''</summary>
        Public ReadOnly Property PressureTooltip() As String
            Get
                Return ResourceManager.GetString("PressureTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pressure (Pa).
        '''</summary>
        Public ReadOnly Property PressureUnitLength() As String
            Get
                Return ResourceManager.GetString("PressureUnitLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Previous Simulation.
        '''</summary>
        Public ReadOnly Property PreviousSimulation() As String
            Get
                Return ResourceManager.GetString("PreviousSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Primary.
        '''</summary>
        Public ReadOnly Property Primary() As String
            Get
                Return ResourceManager.GetString("Primary", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Primary.
        '''</summary>
        Public ReadOnly Property PrimaryDefaultLayer() As String
            Get
                Return ResourceManager.GetString("PrimaryDefaultLayer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This is the default layer created with a new project. It is also the layer used there is no layer list. ChasmDesigner automatically assigns properties from the Key and Preset Selection nodes to symbols in this layer..
        '''</summary>
        Public ReadOnly Property PrimaryDefaultLayerDescription() As String
            Get
                Return ResourceManager.GetString("PrimaryDefaultLayerDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Primary Fans.
        '''</summary>
        Public ReadOnly Property PrimaryFans() As String
            Get
                Return ResourceManager.GetString("PrimaryFans", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Primary Layer.
        '''</summary>
        Public ReadOnly Property PrimaryLayer() As String
            Get
                Return ResourceManager.GetString("PrimaryLayer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This is the default child layer that all symbols are added to, unless a parent that has been add to a different child layer is dragged and dropped into the diagram. Generally speaking you would have this as the &quot;Ventilation&quot; layer at level 1..
        '''</summary>
        Public ReadOnly Property PrimaryLayerToolTip() As String
            Get
                Return ResourceManager.GetString("PrimaryLayerToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Primary.
        '''</summary>
        Public ReadOnly Property PrimaryName() As String
            Get
                Return ResourceManager.GetString("PrimaryName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Primary Shafts Design.
        '''</summary>
        Public ReadOnly Property PrimaryShaftsDesign() As String
            Get
                Return ResourceManager.GetString("PrimaryShaftsDesign", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Print White Background.
        '''</summary>
        Public ReadOnly Property PrintWhiteBackground() As String
            Get
                Return ResourceManager.GetString("PrintWhiteBackground", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to When this is turned on a white background is used when printing the diagram. Leave it off to print with a transparent background..
        '''</summary>
        Public ReadOnly Property PrintWhiteBackgroundDescription() As String
            Get
                Return ResourceManager.GetString("PrintWhiteBackgroundDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Problem Resolving Heat Balance. Calculated Wall Temperature is in error..
        '''</summary>
        Public ReadOnly Property ProblemResolvingHeatBalanceIn() As String
            Get
                Return ResourceManager.GetString("ProblemResolvingHeatBalanceIn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Problem with Autosave.
        '''</summary>
        Public ReadOnly Property ProblemWithAutosave() As String
            Get
                Return ResourceManager.GetString("ProblemWithAutosave", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Problem with Autosim.
        '''</summary>
        Public ReadOnly Property ProblemWithAutoSim() As String
            Get
                Return ResourceManager.GetString("ProblemWithAutoSim", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Proceeding with the reduction at the entered tolerance would result in incorrect airway data and has been stopped..
        '''</summary>
        Public ReadOnly Property ProceedingWithTheReductionAtTheEnteredToleranceWouldResultIn() As String
            Get
                Return ResourceManager.GetString("ProceedingWithTheReductionAtTheEnteredToleranceWouldResultIn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Production.
        '''</summary>
        Public ReadOnly Property Production() As String
            Get
                Return ResourceManager.GetString("Production", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Production Hourly.
        '''</summary>
        Public ReadOnly Property ProductionHourly() As String
            Get
                Return ResourceManager.GetString("ProductionHourly", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Production - Month.
        '''</summary>
        Public ReadOnly Property ProductionMonth() As String
            Get
                Return ResourceManager.GetString("ProductionMonth", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Production Type.
        '''</summary>
        Public ReadOnly Property ProductionType() As String
            Get
                Return ResourceManager.GetString("ProductionType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Profile.
        '''</summary>
        Public ReadOnly Property Profile() As String
            Get
                Return ResourceManager.GetString("Profile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The unused profiles have been successfully removed..
        '''</summary>
        Public ReadOnly Property ProfilesRemoved() As String
            Get
                Return ResourceManager.GetString("ProfilesRemoved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Progeny.
        '''</summary>
        Public ReadOnly Property Progeny() As String
            Get
                Return ResourceManager.GetString("Progeny", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Progeny Concentration.
        '''</summary>
        Public ReadOnly Property ProgenyConcentration() As String
            Get
                Return ResourceManager.GetString("ProgenyConcentration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Progeny Flow.
        '''</summary>
        Public ReadOnly Property ProgenyFlow() As String
            Get
                Return ResourceManager.GetString("ProgenyFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Progress.
        '''</summary>
        Public ReadOnly Property Progress() As String
            Get
                Return ResourceManager.GetString("Progress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Prompt.
        '''</summary>
        Public ReadOnly Property Prompt() As String
            Get
                Return ResourceManager.GetString("Prompt", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Propane.
        '''</summary>
        Public ReadOnly Property Propane() As String
            Get
                Return ResourceManager.GetString("Propane", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Properties associated with ventilation ducting.
        '''</summary>
        Public ReadOnly Property PropertiesAssociatedWithVentilationDucting() As String
            Get
                Return ResourceManager.GetString("PropertiesAssociatedWithVentilationDucting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Proxy Name.
        '''</summary>
        Public ReadOnly Property ProxyName() As String
            Get
                Return ResourceManager.GetString("ProxyName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to If a proxy server is to be used for internet access, this is the name of that proxy server. Leave blank if not required..
        '''</summary>
        Public ReadOnly Property ProxyNameDescription() As String
            Get
                Return ResourceManager.GetString("ProxyNameDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Proxy Port.
        '''</summary>
        Public ReadOnly Property ProxyPort() As String
            Get
                Return ResourceManager.GetString("ProxyPort", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to If a proxy server is to be used for internet access, this is the port number for that proxy server. Leave blank if not required..
        '''</summary>
        Public ReadOnly Property ProxyPortDescription() As String
            Get
                Return ResourceManager.GetString("ProxyPortDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to PVC / Rubber.
        '''</summary>
        Public ReadOnly Property PVCRubber() As String
            Get
                Return ResourceManager.GetString("PVCRubber", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to PWR.
        '''</summary>
        Public ReadOnly Property PWR() As String
            Get
                Return ResourceManager.GetString("PWR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Q.
        '''</summary>
        Public ReadOnly Property Q() As String
            Get
                Return ResourceManager.GetString("Q", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Quantity.
        '''</summary>
        Public ReadOnly Property Quantity() As String
            Get
                Return ResourceManager.GetString("Quantity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Q.
        '''</summary>
        Public ReadOnly Property Quantity1() As String
            Get
                Return ResourceManager.GetString("Quantity1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Quantity Difference.
        '''</summary>
        Public ReadOnly Property QuantityDifference() As String
            Get
                Return ResourceManager.GetString("QuantityDifference", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Quantity Per Power.
        '''</summary>
        Public ReadOnly Property QuantityPerPower() As String
            Get
                Return ResourceManager.GetString("QuantityPerPower", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Question Added to...
        '''</summary>
        Public ReadOnly Property QuestionAddedTo() As String
            Get
                Return ResourceManager.GetString("QuestionAddedTo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Quick View.
        '''</summary>
        Public ReadOnly Property QuickView() As String
            Get
                Return ResourceManager.GetString("QuickView", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Quick View Deleted.
        '''</summary>
        Public ReadOnly Property QuickViewDeleted() As String
            Get
                Return ResourceManager.GetString("QuickViewDeleted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Quick View Saved.
        '''</summary>
        Public ReadOnly Property QuickViewSaved() As String
            Get
                Return ResourceManager.GetString("QuickViewSaved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to R.
        '''</summary>
        Public ReadOnly Property R() As String
            Get
                Return ResourceManager.GetString("R", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Radioactive_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Radioactive_2024_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon.
        '''</summary>
        Public ReadOnly Property Radon() As String
            Get
                Return ResourceManager.GetString("Radon", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Addition.
        '''</summary>
        Public ReadOnly Property RadonAddition() As String
            Get
                Return ResourceManager.GetString("RadonAddition", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This is the rate at which radon concentration is added to the air. Typically an installed fan may add 300 Bq of radon to the ambient 100 Bq in the return. This is turned into 400Bq in the intake and therefore the Radon Addition of 300 Bq is used..
        '''</summary>
        Public ReadOnly Property RadonAdditionTooltip() As String
            Get
                Return ResourceManager.GetString("RadonAdditionTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Air Age.
        '''</summary>
        Public ReadOnly Property RadonAirAge() As String
            Get
                Return ResourceManager.GetString("RadonAirAge", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Concentration.
        '''</summary>
        Public ReadOnly Property RadonConcentration() As String
            Get
                Return ResourceManager.GetString("RadonConcentration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Counts.
        '''</summary>
        Public ReadOnly Property RadonCounts() As String
            Get
                Return ResourceManager.GetString("RadonCounts", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon DCF.
        '''</summary>
        Public ReadOnly Property RadonDCF() As String
            Get
                Return ResourceManager.GetString("RadonDCF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This is a well known number for the current Radon model being used. It is derived from the Radon losses and provided in the 502 RadonDoseBill model..
        '''</summary>
        Public ReadOnly Property RadonDCFDescription() As String
            Get
                Return ResourceManager.GetString("RadonDCFDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon DCF Method.
        '''</summary>
        Public ReadOnly Property RadonDCFMethod() As String
            Get
                Return ResourceManager.GetString("RadonDCFMethod", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Number of 502 RadonLossAirwaySpecificFlowModelBill models in simulation..
        '''</summary>
        Public ReadOnly Property RadonDCFMethodDescription() As String
            Get
                Return ResourceManager.GetString("RadonDCFMethodDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Rad.Dose/Yr.
        '''</summary>
        Public ReadOnly Property RadonDosageYr() As String
            Get
                Return ResourceManager.GetString("RadonDosageYr", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Efficiency.
        '''</summary>
        Public ReadOnly Property RadonEfficiency() As String
            Get
                Return ResourceManager.GetString("RadonEfficiency", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Exhalation.
        '''</summary>
        Public ReadOnly Property RadonExhalation() As String
            Get
                Return ResourceManager.GetString("RadonExhalation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This is the rate of moisture being added to the air. It has units of mass of water per unit volume..
        '''</summary>
        Public ReadOnly Property RadonExhalationTooltip() As String
            Get
                Return ResourceManager.GetString("RadonExhalationTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Fixed Concentration.
        '''</summary>
        Public ReadOnly Property RadonFixedConcentration() As String
            Get
                Return ResourceManager.GetString("RadonFixedConcentration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Fixed Progeny.
        '''</summary>
        Public ReadOnly Property RadonFixedProgeny() As String
            Get
                Return ResourceManager.GetString("RadonFixedProgeny", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Flow.
        '''</summary>
        Public ReadOnly Property RadonFlow() As String
            Get
                Return ResourceManager.GetString("RadonFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Progeny.
        '''</summary>
        Public ReadOnly Property RadonProgeny() As String
            Get
                Return ResourceManager.GetString("RadonProgeny", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Progeny DCF.
        '''</summary>
        Public ReadOnly Property RadonProgenyDCF() As String
            Get
                Return ResourceManager.GetString("RadonProgenyDCF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This is a well known number for the current Radon model being used. It is derived from the Radon losses and provided in the 502 RadonDoseBill Model..
        '''</summary>
        Public ReadOnly Property RadonProgenyDCFDescription() As String
            Get
                Return ResourceManager.GetString("RadonProgenyDCFDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Progeny DCF Method.
        '''</summary>
        Public ReadOnly Property RadonProgenyDCFMethod() As String
            Get
                Return ResourceManager.GetString("RadonProgenyDCFMethod", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Number of 502 RadonDoseBill Models in Simulation..
        '''</summary>
        Public ReadOnly Property RadonProgenyDCFMethodDescription() As String
            Get
                Return ResourceManager.GetString("RadonProgenyDCFMethodDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Progeny Flow.
        '''</summary>
        Public ReadOnly Property RadonProgenyFlow() As String
            Get
                Return ResourceManager.GetString("RadonProgenyFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Simulation Finished.
        '''</summary>
        Public ReadOnly Property RadonSimulationFinished() As String
            Get
                Return ResourceManager.GetString("RadonSimulationFinished", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Radon Simulation In Progress.
        '''</summary>
        Public ReadOnly Property RadonSimulationInProgress() As String
            Get
                Return ResourceManager.GetString("RadonSimulationInProgress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Range.
        '''</summary>
        Public ReadOnly Property Range() As String
            Get
                Return ResourceManager.GetString("Range", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Max.
        '''</summary>
        Public ReadOnly Property RangeMax() As String
            Get
                Return ResourceManager.GetString("RangeMax", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Min.
        '''</summary>
        Public ReadOnly Property RangeMin() As String
            Get
                Return ResourceManager.GetString("RangeMin", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Rated P Clean.
        '''</summary>
        Public ReadOnly Property RatedPClean() As String
            Get
                Return ResourceManager.GetString("RatedPClean", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Rated P Dirty.
        '''</summary>
        Public ReadOnly Property RatedPDirty() As String
            Get
                Return ResourceManager.GetString("RatedPDirty", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Rated Q.
        '''</summary>
        Public ReadOnly Property RatedQ() As String
            Get
                Return ResourceManager.GetString("RatedQ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Raw Data.
        '''</summary>
        Public ReadOnly Property RawData() As String
            Get
                Return ResourceManager.GetString("RawData", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Reason for Reading.
        '''</summary>
        Public ReadOnly Property ReasonForReading() As String
            Get
                Return ResourceManager.GetString("ReasonForReading", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Re-Building Sensitivity Matrix.
        '''</summary>
        Public ReadOnly Property ReBuildingSensitivityMatrix() As String
            Get
                Return ResourceManager.GetString("ReBuildingSensitivityMatrix", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
