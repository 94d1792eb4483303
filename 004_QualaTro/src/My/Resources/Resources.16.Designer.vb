Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Looks up a localized string similar to Edit pressure turned off.
        '''</summary>
        Public ReadOnly Property msgEditpressureTurnedOff() As String
            Get
                Return ResourceManager.GetString("msgEditpressureTurnedOff", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Quantity.
        '''</summary>
        Public ReadOnly Property msgEditQuantity() As String
            Get
                Return ResourceManager.GetString("msgEditQuantity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Regulator Pressure.
        '''</summary>
        Public ReadOnly Property msgEditRegulatorPressure() As String
            Get
                Return ResourceManager.GetString("msgEditRegulatorPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit relative humidity.
        '''</summary>
        Public ReadOnly Property msgEditRelativeHumidity() As String
            Get
                Return ResourceManager.GetString("msgEditRelativeHumidity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Relative pressures.
        '''</summary>
        Public ReadOnly Property msgEditRelativePressures() As String
            Get
                Return ResourceManager.GetString("msgEditRelativePressures", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit rpm.
        '''</summary>
        Public ReadOnly Property msgEditRpm() As String
            Get
                Return ResourceManager.GetString("msgEditRpm", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Save changes&apos;.
        '''</summary>
        Public ReadOnly Property msgEditSavechanges() As String
            Get
                Return ResourceManager.GetString("msgEditSavechanges", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select A.
        '''</summary>
        Public ReadOnly Property msgEditSelectA() As String
            Get
                Return ResourceManager.GetString("msgEditSelectA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select B.
        '''</summary>
        Public ReadOnly Property msgEditSelectB() As String
            Get
                Return ResourceManager.GetString("msgEditSelectB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select C.
        '''</summary>
        Public ReadOnly Property msgEditSelectC() As String
            Get
                Return ResourceManager.GetString("msgEditSelectC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select D.
        '''</summary>
        Public ReadOnly Property msgEditSelectD() As String
            Get
                Return ResourceManager.GetString("msgEditSelectD", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select E.
        '''</summary>
        Public ReadOnly Property msgEditSelectE() As String
            Get
                Return ResourceManager.GetString("msgEditSelectE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select F.
        '''</summary>
        Public ReadOnly Property msgEditSelectF() As String
            Get
                Return ResourceManager.GetString("msgEditSelectF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select G.
        '''</summary>
        Public ReadOnly Property msgEditSelectG() As String
            Get
                Return ResourceManager.GetString("msgEditSelectG", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select H.
        '''</summary>
        Public ReadOnly Property msgEditSelectH() As String
            Get
                Return ResourceManager.GetString("msgEditSelectH", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select I.
        '''</summary>
        Public ReadOnly Property msgEditSelectI() As String
            Get
                Return ResourceManager.GetString("msgEditSelectI", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select J.
        '''</summary>
        Public ReadOnly Property msgEditSelectJ() As String
            Get
                Return ResourceManager.GetString("msgEditSelectJ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select K.
        '''</summary>
        Public ReadOnly Property msgEditSelectK() As String
            Get
                Return ResourceManager.GetString("msgEditSelectK", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select L.
        '''</summary>
        Public ReadOnly Property msgEditSelectL() As String
            Get
                Return ResourceManager.GetString("msgEditSelectL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit select M.
        '''</summary>
        Public ReadOnly Property msgEditSelectM() As String
            Get
                Return ResourceManager.GetString("msgEditSelectM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit sensible.
        '''</summary>
        Public ReadOnly Property msgEditsensible() As String
            Get
                Return ResourceManager.GetString("msgEditsensible", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit shaft.
        '''</summary>
        Public ReadOnly Property msgEditshaft() As String
            Get
                Return ResourceManager.GetString("msgEditshaft", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Shaft Power.
        '''</summary>
        Public ReadOnly Property msgEditShaftPower() As String
            Get
                Return ResourceManager.GetString("msgEditShaftPower", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Shock.
        '''</summary>
        Public ReadOnly Property msgEditShockEqv() As String
            Get
                Return ResourceManager.GetString("msgEditShockEqv", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Shock loss.
        '''</summary>
        Public ReadOnly Property msgEditShockLoss() As String
            Get
                Return ResourceManager.GetString("msgEditShockLoss", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit shock x.
        '''</summary>
        Public ReadOnly Property msgEditShockX() As String
            Get
                Return ResourceManager.GetString("msgEditShockX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Sigma Heat.
        '''</summary>
        Public ReadOnly Property msgEditSigmaHeat() As String
            Get
                Return ResourceManager.GetString("msgEditSigmaHeat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit simdensity.
        '''</summary>
        Public ReadOnly Property msgEditSimdensity() As String
            Get
                Return ResourceManager.GetString("msgEditSimdensity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Fan turned off or stalled.
        '''</summary>
        Public ReadOnly Property msgEditSTALLED() As String
            Get
                Return ResourceManager.GetString("msgEditSTALLED", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit SUMofLosses.
        '''</summary>
        Public ReadOnly Property msgEditSUMofLosses() As String
            Get
                Return ResourceManager.GetString("msgEditSUMofLosses", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Temperatures.
        '''</summary>
        Public ReadOnly Property msgEditTemperatures() As String
            Get
                Return ResourceManager.GetString("msgEditTemperatures", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit thrust.
        '''</summary>
        Public ReadOnly Property msgEditThrust() As String
            Get
                Return ResourceManager.GetString("msgEditThrust", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit thrust impedance.
        '''</summary>
        Public ReadOnly Property msgEditThrustImp() As String
            Get
                Return ResourceManager.GetString("msgEditThrustImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit to.
        '''</summary>
        Public ReadOnly Property msgEditto() As String
            Get
                Return ResourceManager.GetString("msgEditto", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Total evase cross sectional area(m).
        '''</summary>
        Public ReadOnly Property msgEditTotalevasecrosssectional() As String
            Get
                Return ResourceManager.GetString("msgEditTotalevasecrosssectional", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit turned off.
        '''</summary>
        Public ReadOnly Property msgEditTurnedOff() As String
            Get
                Return ResourceManager.GetString("msgEditTurnedOff", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit velocity factor.
        '''</summary>
        Public ReadOnly Property msgEditVelocityFactor() As String
            Get
                Return ResourceManager.GetString("msgEditVelocityFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Wall friction loss (ks).
        '''</summary>
        Public ReadOnly Property msgEditWallFrictionLoss() As String
            Get
                Return ResourceManager.GetString("msgEditWallFrictionLoss", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Edit Width.
        '''</summary>
        Public ReadOnly Property msgEditWidth() As String
            Get
                Return ResourceManager.GetString("msgEditWidth", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Comp. Exp. Heat (kWs).
        '''</summary>
        Public ReadOnly Property multiF_CompExpEnergy() As String
            Get
                Return ResourceManager.GetString("multiF_CompExpEnergy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Multi-Flux.
        '''</summary>
        Public ReadOnly Property MultiFlux() As String
            Get
                Return ResourceManager.GetString("MultiFlux", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Difference.
        '''</summary>
        Public ReadOnly Property MultiFluxDifference() As String
            Get
                Return ResourceManager.GetString("MultiFluxDifference", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Difference(%).
        '''</summary>
        Public ReadOnly Property MultiFluxDifferencePercentage() As String
            Get
                Return ResourceManager.GetString("MultiFluxDifferencePercentage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Show/Hide Multi-Flux Settings.
        '''</summary>
        Public ReadOnly Property MultiFluxSettings() As String
            Get
                Return ResourceManager.GetString("MultiFluxSettings", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sensitivity.
        '''</summary>
        Public ReadOnly Property MultiGoalSeekSensitivity() As String
            Get
                Return ResourceManager.GetString("MultiGoalSeekSensitivity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Iterations per Cycle.
        '''</summary>
        Public ReadOnly Property MultiHeatIterations() As String
            Get
                Return ResourceManager.GetString("MultiHeatIterations", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Number of heat iterations per Event the Multi-Pass Heat Flow simulation will perform.
        '''</summary>
        Public ReadOnly Property MultiHeatIterationsDescription() As String
            Get
                Return ResourceManager.GetString("MultiHeatIterationsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Multiple Linked Airways.
        '''</summary>
        Public ReadOnly Property MultipleAirways() As String
            Get
                Return ResourceManager.GetString("MultipleAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to More than one fan or fixed pressure attribute has been selected. These attributes cannot be changed. Contact support if you need help understanding this condition. .
        '''</summary>
        Public ReadOnly Property MultipleFanOrFixAttributesHaveBeenSelectedForChanges() As String
            Get
                Return ResourceManager.GetString("MultipleFanOrFixAttributesHaveBeenSelectedForChanges", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Multiple fans adjacent to each other should be configured parallel as shown in Figure 3.
        '''</summary>
        Public ReadOnly Property MultipleFansAdjacentToEachOtherShouldBeConfiguredParallel() As String
            Get
                Return ResourceManager.GetString("MultipleFansAdjacentToEachOtherShouldBeConfiguredParallel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Multiple ground bodies detected. It should not be possible to create this situation.
        '''</summary>
        Public ReadOnly Property MultipleGroundSpecified() As String
            Get
                Return ResourceManager.GetString("MultipleGroundSpecified", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Multiple loading of this type of file is not allowed.
        '''</summary>
        Public ReadOnly Property MultipleLoadingOfThisTypeOfFileIsNotAllowed() As String
            Get
                Return ResourceManager.GetString("MultipleLoadingOfThisTypeOfFileIsNotAllowed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Multiple pathways detected. Could not create a linear sequence of airways.
        '''</summary>
        Public ReadOnly Property MultiplePathwaysDetectedCouldNotCreateALinearSequenceOfAirways() As String
            Get
                Return ResourceManager.GetString("MultiplePathwaysDetectedCouldNotCreateALinearSequenceOfAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Multiplier.
        '''</summary>
        Public ReadOnly Property Multiplier() As String
            Get
                Return ResourceManager.GetString("Multiplier", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to N.
        '''</summary>
        Public ReadOnly Property N() As String
            Get
                Return ResourceManager.GetString("N", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Name.
        '''</summary>
        Public ReadOnly Property Name() As String
            Get
                Return ResourceManager.GetString("Name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Name (click to edit).
        '''</summary>
        Public ReadOnly Property Nameclicktoedit() As String
            Get
                Return ResourceManager.GetString("Nameclicktoedit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Natural Gas.
        '''</summary>
        Public ReadOnly Property NaturalGas() As String
            Get
                Return ResourceManager.GetString("NaturalGas", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Natural Ventilation.
        '''</summary>
        Public ReadOnly Property NaturalVentilation() As String
            Get
                Return ResourceManager.GetString("NaturalVentilation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Natural Ventilation Pressure.
        '''</summary>
        Public ReadOnly Property NaturalVentilationPressure() As String
            Get
                Return ResourceManager.GetString("NaturalVentilationPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Natural Ventilation Pressure simulation option should be OFF.
        '''</summary>
        Public ReadOnly Property NaturalVentilationPressureSimulationOptionShouldBeOFF() As String
            Get
                Return ResourceManager.GetString("NaturalVentilationPressureSimulationOptionShouldBeOFF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Near airway with unique number.
        '''</summary>
        Public ReadOnly Property NearAirwayWithUniqueNumber() As String
            Get
                Return ResourceManager.GetString("NearAirwayWithUniqueNumber", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Negated.
        '''</summary>
        Public ReadOnly Property Negated() As String
            Get
                Return ResourceManager.GetString("Negated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Net pressure boost.
        '''</summary>
        Public ReadOnly Property NetPressureBoost() As String
            Get
                Return ResourceManager.GetString("NetPressureBoost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network Airflow convergence error.
        '''</summary>
        Public ReadOnly Property NetworkAirflowConvergenceError() As String
            Get
                Return ResourceManager.GetString("NetworkAirflowConvergenceError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network Condensation.
        '''</summary>
        Public ReadOnly Property NetworkCondensation() As String
            Get
                Return ResourceManager.GetString("NetworkCondensation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network Must Be Balanced Before This Tool Can Be Used. See warning dialog regarding simulation execution error. Double click tools.airflow items airflow and heat / psychrometric dialog complete simulation without errors click select default options and run mvr calculations before running financial calculations..
        '''</summary>
        Public ReadOnly Property NetworkMustBeBalancedBeforeThisToolCanBeUsed() As String
            Get
                Return ResourceManager.GetString("NetworkMustBeBalancedBeforeThisToolCanBeUsed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network must be fully balanced before gas simulation can work.
        '''</summary>
        Public ReadOnly Property NetworkMustBeFullyBalancedBeforeGasSimulationCanWork() As String
            Get
                Return ResourceManager.GetString("NetworkMustBeFullyBalancedBeforeGasSimulationCanWork", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network must be fully balanced before Heat simulation is permitted.
        '''</summary>
        Public ReadOnly Property NetworkMustBeFullyBalancedBeforeHeatSimulationIsPermitted() As String
            Get
                Return ResourceManager.GetString("NetworkMustBeFullyBalancedBeforeHeatSimulationIsPermitted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network must be succesfully balanced run after network validation errors are corrected before smoke simulation can work.
        '''</summary>
        Public ReadOnly Property NetworkMustBeSuccessfullyBalancedBeforeSmokeSimulationCanWork() As String
            Get
                Return ResourceManager.GetString("NetworkMustBeSuccessfullyBalancedBeforeSmokeSimulationCanWork", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network Problems.
        '''</summary>
        Public ReadOnly Property NetworkProblems() As String
            Get
                Return ResourceManager.GetString("NetworkProblems", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network R.
        '''</summary>
        Public ReadOnly Property NetworkR() As String
            Get
                Return ResourceManager.GetString("NetworkR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network total airflow vs selected airway size.
        '''</summary>
        Public ReadOnly Property NetworkTotalAirflowVsSelectedAirwaySize() As String
            Get
                Return ResourceManager.GetString("NetworkTotalAirflowVsSelectedAirwaySize", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Network Warnings Detected.
        '''</summary>
        Public ReadOnly Property NetworkWarningsDetected() As String
            Get
                Return ResourceManager.GetString("NetworkWarningsDetected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New.
        '''</summary>
        Public ReadOnly Property New1() As String
            Get
                Return ResourceManager.GetString("New1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New constructed room overlaps an existing room.
        '''</summary>
        Public ReadOnly Property NewConstructedRoomOverlapsAnExistingRoom() As String
            Get
                Return ResourceManager.GetString("NewConstructedRoomOverlapsAnExistingRoom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Coordinates.
        '''</summary>
        Public ReadOnly Property NewCoordinates() As String
            Get
                Return ResourceManager.GetString("NewCoordinates", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Door.
        '''</summary>
        Public ReadOnly Property NewDoor() As String
            Get
                Return ResourceManager.GetString("NewDoor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Duct.
        '''</summary>
        Public ReadOnly Property NewDuct() As String
            Get
                Return ResourceManager.GetString("NewDuct", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Ducts.
        '''</summary>
        Public ReadOnly Property NewDucts() As String
            Get
                Return ResourceManager.GetString("NewDucts", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Event.
        '''</summary>
        Public ReadOnly Property NewEvent() As String
            Get
                Return ResourceManager.GetString("NewEvent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Fan.
        '''</summary>
        Public ReadOnly Property NewFan() As String
            Get
                Return ResourceManager.GetString("NewFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Fan.
        '''</summary>
        Public ReadOnly Property NewFan1() As String
            Get
                Return ResourceManager.GetString("NewFan1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Fan ID.
        '''</summary>
        Public ReadOnly Property NewFanID() As String
            Get
                Return ResourceManager.GetString("NewFanID", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Fan identifiers were created to describe these Fan devices according to the Fan specification.
        '''</summary>
        Public ReadOnly Property NewFanIdentifiersCreated() As String
            Get
                Return ResourceManager.GetString("NewFanIdentifiersCreated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New favourite.
        '''</summary>
        Public ReadOnly Property NewFavourite() As String
            Get
                Return ResourceManager.GetString("NewFavourite", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Heat Input.
        '''</summary>
        Public ReadOnly Property NewHeatInput() As String
            Get
                Return ResourceManager.GetString("NewHeatInput", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Highest Score.
        '''</summary>
        Public ReadOnly Property NewHighestScore() As String
            Get
                Return ResourceManager.GetString("NewHighestScore", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Items.
        '''</summary>
        Public ReadOnly Property NewItems() As String
            Get
                Return ResourceManager.GetString("NewItems", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Latent Heat (kW).
        '''</summary>
        Public ReadOnly Property NewLatentHeat() As String
            Get
                Return ResourceManager.GetString("NewLatentHeat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New LatentHeat(L).
        '''</summary>
        Public ReadOnly Property NewLatentHeatL() As String
            Get
                Return ResourceManager.GetString("NewLatentHeatL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New message boxes will be copied and made unique for this stage.
        '''</summary>
        Public ReadOnly Property NewMessageBoxesWillBeCopiedAndMadeUniqueForThisStage() As String
            Get
                Return ResourceManager.GetString("NewMessageBoxesWillBeCopiedAndMadeUniqueForThisStage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Messages Available.
        '''</summary>
        Public ReadOnly Property NewMessagesAvailable() As String
            Get
                Return ResourceManager.GetString("NewMessagesAvailable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New password settings will be applied when the  file is saved.
        '''</summary>
        Public ReadOnly Property NewPasswordSettingsWillBeAppliedWhenTheFileIsSaved() As String
            Get
                Return ResourceManager.GetString("NewPasswordSettingsWillBeAppliedWhenTheFileIsSaved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Quick View Point Saved.
        '''</summary>
        Public ReadOnly Property NewQuickViewPointSaved() As String
            Get
                Return ResourceManager.GetString("NewQuickViewPointSaved", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Regulator.
        '''</summary>
        Public ReadOnly Property NewRegulator() As String
            Get
                Return ResourceManager.GetString("NewRegulator", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Sensible Heat (kW).
        '''</summary>
        Public ReadOnly Property NewSensibleHeat() As String
            Get
                Return ResourceManager.GetString("NewSensibleHeat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New SensibleHeat(L).
        '''</summary>
        Public ReadOnly Property NewSensibleHeatL() As String
            Get
                Return ResourceManager.GetString("NewSensibleHeatL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New sensors are available.
        '''</summary>
        Public ReadOnly Property NewSensorsAreAvailable() As String
            Get
                Return ResourceManager.GetString("NewSensorsAreAvailable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New stages named .
        '''</summary>
        Public ReadOnly Property NewStagesNamed() As String
            Get
                Return ResourceManager.GetString("NewStagesNamed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Total Heat (kW).
        '''</summary>
        Public ReadOnly Property NewTotalHeatL() As String
            Get
                Return ResourceManager.GetString("NewTotalHeatL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Track.
        '''</summary>
        Public ReadOnly Property NewTrack() As String
            Get
                Return ResourceManager.GetString("NewTrack", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New unique airways added to current stage.
        '''</summary>
        Public ReadOnly Property NewUniqueAirwaysAddedToCurrentStage() As String
            Get
                Return ResourceManager.GetString("NewUniqueAirwaysAddedToCurrentStage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Ventlog Station.
        '''</summary>
        Public ReadOnly Property NewVentlogStation() As String
            Get
                Return ResourceManager.GetString("NewVentlogStation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Ventsim Messages Available.
        '''</summary>
        Public ReadOnly Property NewVentsimMessagesAvailable() As String
            Get
                Return ResourceManager.GetString("NewVentsimMessagesAvailable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Version.
        '''</summary>
        Public ReadOnly Property NewVersion() As String
            Get
                Return ResourceManager.GetString("NewVersion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New View.
        '''</summary>
        Public ReadOnly Property NewView() As String
            Get
                Return ResourceManager.GetString("NewView", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to New Wireframe.
        '''</summary>
        Public ReadOnly Property NEWWIREFRAME() As String
            Get
                Return ResourceManager.GetString("NEWWIREFRAME", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Night.
        '''</summary>
        Public ReadOnly Property Night() As String
            Get
                Return ResourceManager.GetString("Night", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nil.
        '''</summary>
        Public ReadOnly Property Nil() As String
            Get
                Return ResourceManager.GetString("Nil", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nitrogen.
        '''</summary>
        Public ReadOnly Property Nitrogen() As String
            Get
                Return ResourceManager.GetString("Nitrogen", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nitrogen Dioxide (NO2).
        '''</summary>
        Public ReadOnly Property NitrogenDioxide() As String
            Get
                Return ResourceManager.GetString("NitrogenDioxide", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nitrogen Oxides (NOx).
        '''</summary>
        Public ReadOnly Property NitrogenOxides() As String
            Get
                Return ResourceManager.GetString("NitrogenOxides", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nitrous Oxide (N2O).
        '''</summary>
        Public ReadOnly Property NitrousOxide() As String
            Get
                Return ResourceManager.GetString("NitrousOxide", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No.
        '''</summary>
        Public ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to NO2 Dynamic Average.
        '''</summary>
        Public ReadOnly Property no2DynamicAverage() As String
            Get
                Return ResourceManager.GetString("no2DynamicAverage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to NO2 Dynamic Maximum.
        '''</summary>
        Public ReadOnly Property no2DynamicMaximum() As String
            Get
                Return ResourceManager.GetString("no2DynamicMaximum", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Absorbed Power.
        '''</summary>
        Public ReadOnly Property NoAbsorbedPower() As String
            Get
                Return ResourceManager.GetString("NoAbsorbedPower", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Absorbed Powers have been entered,.
        '''</summary>
        Public ReadOnly Property NoAbsorbedPowersHaveBeenEntered() As String
            Get
                Return ResourceManager.GetString("NoAbsorbedPowersHaveBeenEntered", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No additional Gases found.
        '''</summary>
        Public ReadOnly Property NoAdditionalGasesFound() As String
            Get
                Return ResourceManager.GetString("NoAdditionalGasesFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No airway has been cloned. Clone an airway before applying selected attributes.
        '''</summary>
        Public ReadOnly Property NoAirwayHasBeenClonedCloneAnAirwayBeforeApplyingSelectedAttributes() As String
            Get
                Return ResourceManager.GetString("NoAirwayHasBeenClonedCloneAnAirwayBeforeApplyingSelectedAttributes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Airways.
        '''</summary>
        Public ReadOnly Property NoAirways() As String
            Get
                Return ResourceManager.GetString("NoAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No airways added to the message box selection.
        '''</summary>
        Public ReadOnly Property NoAirwaysAddedToTheMessageBoxSelection() As String
            Get
                Return ResourceManager.GetString("NoAirwaysAddedToTheMessageBoxSelection", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No airways found in VNET file.
        '''</summary>
        Public ReadOnly Property NoAirwaysFoundInVNETFile() As String
            Get
                Return ResourceManager.GetString("NoAirwaysFoundInVNETFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No airways have been selected for Financial Analysis.
        '''</summary>
        Public ReadOnly Property NoAirwaysHaveBeenSelectedForFinancialAnalysis() As String
            Get
                Return ResourceManager.GetString("NoAirwaysHaveBeenSelectedForFinancialAnalysis", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No airways selected.
        '''</summary>
        Public ReadOnly Property NoAirwaysSelected() As String
            Get
                Return ResourceManager.GetString("NoAirwaysSelected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Annual Thermal Flywheel Results Available.
        '''</summary>
        Public ReadOnly Property NoAnnualThermalFlywheelResultsAvailable() As String
            Get
                Return ResourceManager.GetString("NoAnnualThermalFlywheelResultsAvailable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No apply clone options are currently set.
        '''</summary>
        Public ReadOnly Property NoApplyCloneOptionsAreCurrentlySet() As String
            Get
                Return ResourceManager.GetString("NoApplyCloneOptionsAreCurrentlySet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No area.
        '''</summary>
        Public ReadOnly Property NoArea() As String
            Get
                Return ResourceManager.GetString("NoArea", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No area value was found for this location.
        '''</summary>
        Public ReadOnly Property NoAreaValueWasFoundForThisLocation() As String
            Get
                Return ResourceManager.GetString("NoAreaValueWasFoundForThisLocation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No area value was found for this location. An area value is required in the location where the cur.
        '''</summary>
        Public ReadOnly Property NoAreaValueWasFoundForThisLocationAnAreaValueIsRequired() As String
            Get
                Return ResourceManager.GetString("NoAreaValueWasFoundForThisLocationAnAreaValueIsRequired", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No available spare fan spots.
        '''</summary>
        Public ReadOnly Property NoAvailableSpareFanSpots() As String
            Get
                Return ResourceManager.GetString("NoAvailableSpareFanSpots", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No blast recorded.
        '''</summary>
        Public ReadOnly Property NoBlastRecorded() As String
            Get
                Return ResourceManager.GetString("NoBlastRecorded", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No burn rate has been entered for the event.
        '''</summary>
        Public ReadOnly Property NoBurnRateHasBeenEnteredForTheEvent() As String
            Get
                Return ResourceManager.GetString("NoBurnRateHasBeenEnteredForTheEvent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No cave connections.
        '''</summary>
        Public ReadOnly Property NoCaveConnections() As String
            Get
                Return ResourceManager.GetString("NoCaveConnections", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No changes found.
        '''</summary>
        Public ReadOnly Property NoChangesFound() As String
            Get
                Return ResourceManager.GetString("NoChangesFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No compatible airways were found.
        '''</summary>
        Public ReadOnly Property NoCompatibleAirwaysWereFound() As String
            Get
                Return ResourceManager.GetString("NoCompatibleAirwaysWereFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Connections are available.
        '''</summary>
        Public ReadOnly Property NoConnectionsAreAvailable() As String
            Get
                Return ResourceManager.GetString("NoConnectionsAreAvailable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Contamination Sources have been placed.
        '''</summary>
        Public ReadOnly Property NoContaminationSourcesHaveBeenPlaced() As String
            Get
                Return ResourceManager.GetString("NoContaminationSourcesHaveBeenPlaced", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No copy airways exist.
        '''</summary>
        Public ReadOnly Property NoCopyAirwaysExist() As String
            Get
                Return ResourceManager.GetString("NoCopyAirwaysExist", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to NO DATA.
        '''</summary>
        Public ReadOnly Property NODATA() As String
            Get
                Return ResourceManager.GetString("NODATA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Data To Simulate.
        '''</summary>
        Public ReadOnly Property NoDataToSimulate() As String
            Get
                Return ResourceManager.GetString("NoDataToSimulate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Node error.
        '''</summary>
        Public ReadOnly Property NodeError() As String
            Get
                Return ResourceManager.GetString("NodeError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Defined Values For Fan.
        '''</summary>
        Public ReadOnly Property NoDefinedValuesForFan() As String
            Get
                Return ResourceManager.GetString("NoDefinedValuesForFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Node meshing error - too many nodes joining into one common node. Checking there are not too manny surface  entries and exits.
        '''</summary>
        Public ReadOnly Property NodeMeshingErrorTooManyNodesJoiningIntoOneCommonNodeCheckingThereAreNotTooManySurfaceEntriesAndExits() As String
            Get
                Return ResourceManager.GetString("NodeMeshingErrorTooManyNodesJoiningIntoOneCommonNodeCheckingThereAreNotTooManySurfaceEn" &
                        "triesAndExits", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Node Name.
        '''</summary>
        Public ReadOnly Property NodeName() As String
            Get
                Return ResourceManager.GetString("NodeName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Node Name(Entry).
        '''</summary>
        Public ReadOnly Property NodeNameEntry() As String
            Get
                Return ResourceManager.GetString("NodeNameEntry", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Node Name(Exit).
        '''</summary>
        Public ReadOnly Property NodeNameExit() As String
            Get
                Return ResourceManager.GetString("NodeNameExit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Node Name Not Found.
        '''</summary>
        Public ReadOnly Property NodeNameNotFound() As String
            Get
                Return ResourceManager.GetString("NodeNameNotFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nodes.
        '''</summary>
        Public ReadOnly Property Nodes() As String
            Get
                Return ResourceManager.GetString("Nodes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to No Duplicates Found.
        '''</summary>
        Public ReadOnly Property NoDuplicatesFound() As String
            Get
                Return ResourceManager.GetString("NoDuplicatesFound", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
