Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Looks up a localized string similar to Connection could not be made:  Ensure the file path and file name are correct..
        '''</summary>
        Public ReadOnly Property ConnectionCouldNotBeMadeEnsureTheFilePathAndFileName() As String
            Get
                Return ResourceManager.GetString("ConnectionCouldNotBeMadeEnsureTheFilePathAndFileName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Connection Results.
        '''</summary>
        Public ReadOnly Property ConnectionResults() As String
            Get
                Return ResourceManager.GetString("ConnectionResults", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Construct Airway Grid.
        '''</summary>
        Public ReadOnly Property ConstructAirwayGrid() As String
            Get
                Return ResourceManager.GetString("ConstructAirwayGrid", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Construct Goaf.
        '''</summary>
        Public ReadOnly Property ConstructGoaf() As String
            Get
                Return ResourceManager.GetString("ConstructGoaf", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Construct Ramp.
        '''</summary>
        Public ReadOnly Property ConstructRamp() As String
            Get
                Return ResourceManager.GetString("ConstructRamp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Consumption.
        '''</summary>
        Public ReadOnly Property Consumption() As String
            Get
                Return ResourceManager.GetString("Consumption", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string asking the user to contact support for assistance.
        '''</summary>
        Public ReadOnly Property ContactAdminSolraraComForAssistanceGENERIC() As String
            Get
                Return ResourceManager.GetString("ContactAdminSolraraComForAssistanceGENERIC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string asking the user to contact support for assistance.
        '''</summary>
        Public ReadOnly Property ContactAdminSolraraComForAssistanceJALRILIN() As String
            Get
                Return ResourceManager.GetString("ContactAdminSolraraComForAssistanceJALRILIN", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string asking the user to contact support for assistance.
        '''</summary>
        Public ReadOnly Property ContactAdminSolraraComForAssistanceVALVATEC() As String
            Get
                Return ResourceManager.GetString("ContactAdminSolraraComForAssistanceVALVATEC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string asking the user to contact support for further information.
        '''</summary>
        Public ReadOnly Property ContactAdminSolraraComIfYouRequireFurtherInformationGENERIC() As String
            Get
                Return ResourceManager.GetString("ContactAdminSolraraComIfYouRequireFurtherInformationGENERIC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contains.
        '''</summary>
        Public ReadOnly Property Contains() As String
            Get
                Return ResourceManager.GetString("Contains", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contam.
        '''</summary>
        Public ReadOnly Property Contam() As String
            Get
                Return ResourceManager.GetString("Contam", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Clogging percentage of the filter..
        '''</summary>
        Public ReadOnly Property ContamCloggingToolTip() As String
            Get
                Return ResourceManager.GetString("ContamCloggingToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Dispersion factor for parallel dust filters..
        '''</summary>
        Public ReadOnly Property ContamDispersionFactorToolTip() As String
            Get
                Return ResourceManager.GetString("ContamDispersionFactorToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Standard deviation of the Lognormal dust particle size distribution..
        '''</summary>
        Public ReadOnly Property ContamDispersionRateToolTip() As String
            Get
                Return ResourceManager.GetString("ContamDispersionRateToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Choice of dust profile types. Lognormal = Most common. Normal, Exponential, Rayleigh and Uniform. Normal profile used for fungus spore model..
        '''</summary>
        Public ReadOnly Property ContamDustProfileTypeToolTip() As String
            Get
                Return ResourceManager.GetString("ContamDustProfileTypeToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TNT equivalent type.  TNT is currently the only explosive implemented..
        '''</summary>
        Public ReadOnly Property ContamExplosiveTypeToolTip() As String
            Get
                Return ResourceManager.GetString("ContamExplosiveTypeToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Weight of explosive..
        '''</summary>
        Public ReadOnly Property ContamExplosiveWeightToolTip() As String
            Get
                Return ResourceManager.GetString("ContamExplosiveWeightToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to “Beaded” standard filter types: dust removal.
        '''</summary>
        Public ReadOnly Property ContamFilterTypeToolTip() As String
            Get
                Return ResourceManager.GetString("ContamFilterTypeToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant.
        '''</summary>
        Public ReadOnly Property Contaminant() As String
            Get
                Return ResourceManager.GetString("Contaminant", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Amount.
        '''</summary>
        Public ReadOnly Property ContaminantAmount() As String
            Get
                Return ResourceManager.GetString("ContaminantAmount", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Amount is the amount of the contaminant in the air while Dust weight %.
        '''</summary>
        Public ReadOnly Property ContaminantAmountDescription() As String
            Get
                Return ResourceManager.GetString("ContaminantAmountDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ContaminantBlast_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ContaminantBlast_2024_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The percentage of contaminant by mass for all contaminants released for Dynamic Gas Fires and Blasts, or the default concentration for every airway for Airway Sources..
        '''</summary>
        Public ReadOnly Property ContaminantConcentrationToolTip() As String
            Get
                Return ResourceManager.GetString("ContaminantConcentrationToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Density.
        '''</summary>
        Public ReadOnly Property ContaminantDensity() As String
            Get
                Return ResourceManager.GetString("ContaminantDensity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Density is the density of the contaminant in kilograms per meter cubed.
        '''</summary>
        Public ReadOnly Property ContaminantDensityDescription() As String
            Get
                Return ResourceManager.GetString("ContaminantDensityDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Dynamic Gas Fire.
        '''</summary>
        Public ReadOnly Property ContaminantDynamicGasFire() As String
            Get
                Return ResourceManager.GetString("ContaminantDynamicGasFire", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Injection.
        '''</summary>
        Public ReadOnly Property ContaminantInjection() As String
            Get
                Return ResourceManager.GetString("ContaminantInjection", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Constant injection rate of contaminant..
        '''</summary>
        Public ReadOnly Property ContaminantInjectionToolTip() As String
            Get
                Return ResourceManager.GetString("ContaminantInjectionToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Mass.
        '''</summary>
        Public ReadOnly Property ContaminantMass() As String
            Get
                Return ResourceManager.GetString("ContaminantMass", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Only.
        '''</summary>
        Public ReadOnly Property ContaminantOnly() As String
            Get
                Return ResourceManager.GetString("ContaminantOnly", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Percentage of Contaminant.
        '''</summary>
        Public ReadOnly Property ContaminantPercentage() As String
            Get
                Return ResourceManager.GetString("ContaminantPercentage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Parts per million.
        '''</summary>
        Public ReadOnly Property ContaminantPPm() As String
            Get
                Return ResourceManager.GetString("ContaminantPPm", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminants.
        '''</summary>
        Public ReadOnly Property Contaminants() As String
            Get
                Return ResourceManager.GetString("Contaminants", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Simulated Concentration.
        '''</summary>
        Public ReadOnly Property ContaminantSimulatedConcentration() As String
            Get
                Return ResourceManager.GetString("ContaminantSimulatedConcentration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Simulated Mass.
        '''</summary>
        Public ReadOnly Property ContaminantSimulatedMass() As String
            Get
                Return ResourceManager.GetString("ContaminantSimulatedMass", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Simulated Mass and Portion of Simulated Contaminant.
        '''</summary>
        Public ReadOnly Property ContaminantSimulatedMassPortion() As String
            Get
                Return ResourceManager.GetString("ContaminantSimulatedMassPortion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to contaminant source not found.
        '''</summary>
        Public ReadOnly Property ContaminantSourceNotFound() As String
            Get
                Return ResourceManager.GetString("ContaminantSourceNotFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Sourcing.
        '''</summary>
        Public ReadOnly Property ContaminantSourcing() As String
            Get
                Return ResourceManager.GetString("ContaminantSourcing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Sourcing Concentration.
        '''</summary>
        Public ReadOnly Property ContaminantSourcingConcentration() As String
            Get
                Return ResourceManager.GetString("ContaminantSourcingConcentration", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Sourcing Portion.
        '''</summary>
        Public ReadOnly Property ContaminantSourcingPortion() As String
            Get
                Return ResourceManager.GetString("ContaminantSourcingPortion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Spread Time.
        '''</summary>
        Public ReadOnly Property ContaminantSpreadTime() As String
            Get
                Return ResourceManager.GetString("ContaminantSpreadTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Unit.
        '''</summary>
        Public ReadOnly Property ContaminantUnit() As String
            Get
                Return ResourceManager.GetString("ContaminantUnit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Unit is the unit of contaminant: this may be inverted..
        '''</summary>
        Public ReadOnly Property ContaminantUnitDescription() As String
            Get
                Return ResourceManager.GetString("ContaminantUnitDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contaminant Yield Ratio.
        '''</summary>
        Public ReadOnly Property ContaminantYieldRatio() As String
            Get
                Return ResourceManager.GetString("ContaminantYieldRatio", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The ratio of the concentration of the contaminant with respect to power density of this type of explosive, or burn rate for gas fires.
        '''</summary>
        Public ReadOnly Property ContaminantYieldRatioDescription() As String
            Get
                Return ResourceManager.GetString("ContaminantYieldRatioDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Initial percentage by volume of particle type before dilution by the flow..
        '''</summary>
        Public ReadOnly Property ContamInitialUndilutedConcentrationToolTip() As String
            Get
                Return ResourceManager.GetString("ContamInitialUndilutedConcentrationToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Number of identical filters operating in parallel..
        '''</summary>
        Public ReadOnly Property ContamParallelFiltersToolTip() As String
            Get
                Return ResourceManager.GetString("ContamParallelFiltersToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Start of release delay after the start of the simulation..
        '''</summary>
        Public ReadOnly Property ContamReleaseDelayToolTip() As String
            Get
                Return ResourceManager.GetString("ContamReleaseDelayToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Period of contamination release..
        '''</summary>
        Public ReadOnly Property ContamReleasePeriodToolTip() As String
            Get
                Return ResourceManager.GetString("ContamReleasePeriodToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Report on percentage fresh air of the relevant air mass..
        '''</summary>
        Public ReadOnly Property ContamReportFreshToolTip() As String
            Get
                Return ResourceManager.GetString("ContamReportFreshToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Report on percentage of smoke of the relevant air mass..
        '''</summary>
        Public ReadOnly Property ContamReportSmokeToolTip() As String
            Get
                Return ResourceManager.GetString("ContamReportSmokeToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Continue Dynamic Simulation.
        '''</summary>
        Public ReadOnly Property ContinueDynamicSimulation() As String
            Get
                Return ResourceManager.GetString("ContinueDynamicSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to You have made a change to the main model. All existing Dynamic Contaminant can be retained. If you select No then the Dynamic Contaminants will be deleted and not recalculated in subsequent simulations..
        '''</summary>
        Public ReadOnly Property ContinueDynamicSimulationDescription() As String
            Get
                Return ResourceManager.GetString("ContinueDynamicSimulationDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to &apos;Do you want to continue simulation?
        '''</summary>
        Public ReadOnly Property ContinueSimulation() As String
            Get
                Return ResourceManager.GetString("ContinueSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property control_end_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_end_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property control_fastforward_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_fastforward_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property control_pause_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_pause_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property control_play_blue2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_play_blue2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property control_repeat_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_repeat_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property control_rewind_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_rewind_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property control_start_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_start_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property control_stop_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_stop_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Controls.
        '''</summary>
        Public ReadOnly Property Controls() As String
            Get
                Return ResourceManager.GetString("Controls", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Convergence Limit.
        '''</summary>
        Public ReadOnly Property ConvergenceLimit() As String
            Get
                Return ResourceManager.GetString("ConvergenceLimit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Convergence Limit is the largest change between two successive solutions which defines when the network solution is reached..
        '''</summary>
        Public ReadOnly Property ConvergenceLimitDescription() As String
            Get
                Return ResourceManager.GetString("ConvergenceLimitDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Convert.
        '''</summary>
        Public ReadOnly Property Convert() As String
            Get
                Return ResourceManager.GetString("Convert", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Convert Contour Tolerance.
        '''</summary>
        Public ReadOnly Property ConvertContourTolerance() As String
            Get
                Return ResourceManager.GetString("ConvertContourTolerance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Convert Contour Tolerance is the largest deviation allowed from all constraint boundaries and when the all contours are generated..
        '''</summary>
        Public ReadOnly Property ConvertContourToleranceDescription() As String
            Get
                Return ResourceManager.GetString("ConvertContourToleranceDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Convert to.
        '''</summary>
        Public ReadOnly Property ConvertTo() As String
            Get
                Return ResourceManager.GetString("ConvertTo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Date Mined.
        '''</summary>
        Public ReadOnly Property ConvertToDateMined() As String
            Get
                Return ResourceManager.GetString("ConvertToDateMined", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Rock Age.
        '''</summary>
        Public ReadOnly Property ConvertToRockAge() As String
            Get
                Return ResourceManager.GetString("ConvertToRockAge", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Conveyor.
        '''</summary>
        Public ReadOnly Property Conveyor() As String
            Get
                Return ResourceManager.GetString("Conveyor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Conveyor Heat Sources.
        '''</summary>
        Public ReadOnly Property ConveyorHeatSources() As String
            Get
                Return ResourceManager.GetString("ConveyorHeatSources", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Conveyor Heat Transfer.
        '''</summary>
        Public ReadOnly Property ConveyorHeatTransfer() As String
            Get
                Return ResourceManager.GetString("ConveyorHeatTransfer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ConveyorMoistureTransfer.
        '''</summary>
        Public ReadOnly Property ConveyorMoistureTransfer() As String
            Get
                Return ResourceManager.GetString("ConveyorMoistureTransfer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Note: the conveyor will be hidden inside the airway. Increase the offsets..
        '''</summary>
        Public ReadOnly Property ConveyorWillBeHiddenInsideTheAirwayIncreaseTheOffsets() As String
            Get
                Return ResourceManager.GetString("ConveyorWillBeHiddenInsideTheAirwayIncreaseTheOffsets", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler.
        '''</summary>
        Public ReadOnly Property Cooler() As String
            Get
                Return ResourceManager.GetString("Cooler", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Generic plate, spray or water injection heat exchanger..
        '''</summary>
        Public ReadOnly Property Cooler_CoolerOutputTooltip() As String
            Get
                Return ResourceManager.GetString("Cooler_CoolerOutputTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coefficient of Performance (COP) of a heat exchanger is the ratio of output to input heat energy of the heat exchanger..
        '''</summary>
        Public ReadOnly Property Cooler_COPToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_COPToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Heat exchanger cost is in order of magnitude units of dollars M$ ($ Million) and presented by the real value of money..
        '''</summary>
        Public ReadOnly Property Cooler_CostOutPutToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_CostOutPutToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Equipment cost ($).
        '''</summary>
        Public ReadOnly Property Cooler_CostToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_CostToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Portion of time that the heat exchanger operates (default=1).
        '''</summary>
        Public ReadOnly Property Cooler_DutyCycleFactorToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_DutyCycleFactorToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Heat sink/sources for water from surface or refrigeration plant for the heat exchanger may be either, a target output heat/cooling power (W) or a target discharge temperature (K)..
        '''</summary>
        Public ReadOnly Property Cooler_FixPowerToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_FixPowerToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Target discharge temperature (K) OR the cooling power (W) (default=4000 K).
        '''</summary>
        Public ReadOnly Property Cooler_FixTemperatureToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_FixTemperatureToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler capacity has no limit if set to 0.0W..
        '''</summary>
        Public ReadOnly Property Cooler_MaximumCapacityToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_MaximumCapacityToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Minimum water (coolant) outlet (K) temperature which the model will attempt to achieve (default=0 K)..
        '''</summary>
        Public ReadOnly Property Cooler_MinimumTemperatureTooltip() As String
            Get
                Return ResourceManager.GetString("Cooler_MinimumTemperatureTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The type of heat exchanger which can be modelled is the cooler which can be a generic plate, spray or water injection heat exchanger where power is based on actual heat extracted or target cooling power requirements and temperature is based on target outlet condition..
        '''</summary>
        Public ReadOnly Property Cooler_TypeToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_TypeToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Identified water (coolant) heat source  for refrigeration plant of a heat exchanger..
        '''</summary>
        Public ReadOnly Property Cooler_WaterCoolantToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_WaterCoolantToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Minimum water (coolant) mass flow rate which the model will attempt to achieve (default=1.0kg/s)..
        '''</summary>
        Public ReadOnly Property Cooler_WaterFlowRateToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_WaterFlowRateToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Water (coolant) film heat transfer coefficient of a heat exchanger. A typical value for a shell and tube heat exchanger is 7000 W/m2/K..
        '''</summary>
        Public ReadOnly Property Cooler_WaterFOMToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_WaterFOMToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mean temperature of a volume of the water into the heat sources of the heat exchanger..
        '''</summary>
        Public ReadOnly Property Cooler_WaterInletTToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_WaterInletTToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mean temperature of a volume of the water out of the heat sources of the heat exchanger..
        '''</summary>
        Public ReadOnly Property Cooler_WaterOutletTToolTip() As String
            Get
                Return ResourceManager.GetString("Cooler_WaterOutletTToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler Annual Cost.
        '''</summary>
        Public ReadOnly Property CoolerAnnualCost() As String
            Get
                Return ResourceManager.GetString("CoolerAnnualCost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler Cost.
        '''</summary>
        Public ReadOnly Property CoolerCost() As String
            Get
                Return ResourceManager.GetString("CoolerCost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler discharge temperature for a phase not met.
        '''</summary>
        Public ReadOnly Property coolerDischargeTemperatureNotMet() As String
            Get
                Return ResourceManager.GetString("coolerDischargeTemperatureNotMet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler Monthly Energy Consumption.
        '''</summary>
        Public ReadOnly Property CoolerMonthlyEnergyConsumption() As String
            Get
                Return ResourceManager.GetString("CoolerMonthlyEnergyConsumption", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler Output.
        '''</summary>
        Public ReadOnly Property CoolerOutput() As String
            Get
                Return ResourceManager.GetString("CoolerOutput", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler Power Exceeds Capacity.
        '''</summary>
        Public ReadOnly Property CoolerPowerExceedsCapacity() As String
            Get
                Return ResourceManager.GetString("CoolerPowerExceedsCapacity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler refrigeration reduced to maximum.
        '''</summary>
        Public ReadOnly Property coolerRefrigerationReducedToMaximum() As String
            Get
                Return ResourceManager.GetString("coolerRefrigerationReducedToMaximum", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler should be specifically isolated to ensure validity.
        '''</summary>
        Public ReadOnly Property CoolerShouldBeIsolated() As String
            Get
                Return ResourceManager.GetString("CoolerShouldBeIsolated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooler Type.
        '''</summary>
        Public ReadOnly Property CoolerType() As String
            Get
                Return ResourceManager.GetString("CoolerType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Heat Exchanger.
        '''</summary>
        Public ReadOnly Property Cooling() As String
            Get
                Return ResourceManager.GetString("Cooling", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooling ACPM.
        '''</summary>
        Public ReadOnly Property CoolingACPM() As String
            Get
                Return ResourceManager.GetString("CoolingACPM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooling Power Surplus.
        '''</summary>
        Public ReadOnly Property CoolingPowerSurplus() As String
            Get
                Return ResourceManager.GetString("CoolingPowerSurplus", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooling Sources.
        '''</summary>
        Public ReadOnly Property CoolingSources() As String
            Get
                Return ResourceManager.GetString("CoolingSources", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooling TW engineering correction (K).
        '''</summary>
        Public ReadOnly Property CoolingTWL() As String
            Get
                Return ResourceManager.GetString("CoolingTWL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Centre Easting.
        '''</summary>
        Public ReadOnly Property CoordinateCentreEasting() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreEasting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Centre Easting is Easting centre value in dataset..
        '''</summary>
        Public ReadOnly Property CoordinateCentreEastingDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreEastingDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Centre Elevation.
        '''</summary>
        Public ReadOnly Property CoordinateCentreElevation() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreElevation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Centre Elevation is Elevation centre value in dataset..
        '''</summary>
        Public ReadOnly Property CoordinateCentreElevationDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreElevationDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Centre Northing.
        '''</summary>
        Public ReadOnly Property CoordinateCentreNorthing() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreNorthing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Centre Northing is Northing centre value in dataset..
        '''</summary>
        Public ReadOnly Property CoordinateCentreNorthingDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreNorthingDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate move Airway.
        '''</summary>
        Public ReadOnly Property CoordinateMoveAirways() As String
            Get
                Return ResourceManager.GetString("CoordinateMoveAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Move X.
        '''</summary>
        Public ReadOnly Property CoordinateMoveX() As String
            Get
                Return ResourceManager.GetString("CoordinateMoveX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Move Y.
        '''</summary>
        Public ReadOnly Property CoordinateMoveY() As String
            Get
                Return ResourceManager.GetString("CoordinateMoveY", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Move Z.
        '''</summary>
        Public ReadOnly Property CoordinateMoveZ() As String
            Get
                Return ResourceManager.GetString("CoordinateMoveZ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Range Easting.
        '''</summary>
        Public ReadOnly Property CoordinateRangeEasting() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeEasting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Range Easting is Easting range value in dataset..
        '''</summary>
        Public ReadOnly Property CoordinateRangeEastingDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeEastingDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Range Elevation.
        '''</summary>
        Public ReadOnly Property CoordinateRangeElevation() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeElevation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Range Elevation is Elevation range value in dataset..
        '''</summary>
        Public ReadOnly Property CoordinateRangeElevationDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeElevationDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Range Northing.
        '''</summary>
        Public ReadOnly Property CoordinateRangeNorthing() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeNorthing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinate Range Northing is Northing range value in dataset..
        '''</summary>
        Public ReadOnly Property CoordinateRangeNorthingDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeNorthingDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coordinates.
        '''</summary>
        Public ReadOnly Property Coordinates() As String
            Get
                Return ResourceManager.GetString("Coordinates", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Coords.
        '''</summary>
        Public ReadOnly Property Coords() As String
            Get
                Return ResourceManager.GetString("Coords", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copied to clipboard.
        '''</summary>
        Public ReadOnly Property CopiedClipboard() As String
            Get
                Return ResourceManager.GetString("CopiedClipboard", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy.
        '''</summary>
        Public ReadOnly Property Copy() As String
            Get
                Return ResourceManager.GetString("Copy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy All.
        '''</summary>
        Public ReadOnly Property CopyAll() As String
            Get
                Return ResourceManager.GetString("CopyAll", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy Existing Data to New Curve.
        '''</summary>
        Public ReadOnly Property CopyExistingDataToNewCurve() As String
            Get
                Return ResourceManager.GetString("CopyExistingDataToNewCurve", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy Name.
        '''</summary>
        Public ReadOnly Property CopyName() As String
            Get
                Return ResourceManager.GetString("CopyName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy Problem.
        '''</summary>
        Public ReadOnly Property CopyProblem() As String
            Get
                Return ResourceManager.GetString("CopyProblem", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized copyright string.
        '''</summary>
        Public ReadOnly Property CopyrightCSolraraSoftware2009() As String
            Get
                Return ResourceManager.GetString("CopyrightCSolraraSoftware2009", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized copyright string.
        '''</summary>
        Public ReadOnly Property CopyrightSolrara2009() As String
            Get
                Return ResourceManager.GetString("CopyrightSolrara2009", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copy Existing Data to New Curve.
        '''</summary>
        Public ReadOnly Property CopyToStandard() As String
            Get
                Return ResourceManager.GetString("CopyToStandard", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Copies all coordinate, name and tag data to the standard coordinate, name and tag data, respectively..
        '''</summary>
        Public ReadOnly Property CopyToStandardDescription() As String
            Get
                Return ResourceManager.GetString("CopyToStandardDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Correct Power Cost.
        '''</summary>
        Public ReadOnly Property CorrectPowerCost() As String
            Get
                Return ResourceManager.GetString("CorrectPowerCost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Corrupted File.
        '''</summary>
        Public ReadOnly Property CorruptedFile() As String
            Get
                Return ResourceManager.GetString("CorruptedFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost.
        '''</summary>
        Public ReadOnly Property Cost() As String
            Get
                Return ResourceManager.GetString("Cost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost ($).
        '''</summary>
        Public ReadOnly Property Cost1() As String
            Get
                Return ResourceManager.GetString("Cost1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Fan Power.
        '''</summary>
        Public ReadOnly Property CostFanPower() As String
            Get
                Return ResourceManager.GetString("CostFanPower", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Fan Power is cost of fan power in dollars per kilo-watt hour..
        '''</summary>
        Public ReadOnly Property CostFanPowerDescription() As String
            Get
                Return ResourceManager.GetString("CostFanPowerDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Costing.
        '''</summary>
        Public ReadOnly Property Costing() As String
            Get
                Return ResourceManager.GetString("Costing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Per Area Horizontal Airway.
        '''</summary>
        Public ReadOnly Property CostPerAreaHoriz() As String
            Get
                Return ResourceManager.GetString("CostPerAreaHoriz", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Per Area Horizontal Airway for Constant Area and $ per Meter for equal area and perimeter. If both values are not zero then it will chosen based on Constant Area value..
        '''</summary>
        Public ReadOnly Property CostPerAreaHorizDescription() As String
            Get
                Return ResourceManager.GetString("CostPerAreaHorizDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Per Area Shaft.
        '''</summary>
        Public ReadOnly Property CostPerAreaShaft() As String
            Get
                Return ResourceManager.GetString("CostPerAreaShaft", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Per Area Shaft for Constant Area and $ per Meter for equal area and perimeter. If both values are not zero then it will chosen based on Constant Area value..
        '''</summary>
        Public ReadOnly Property CostPerAreaShaftDescription() As String
            Get
                Return ResourceManager.GetString("CostPerAreaShaftDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Per Area Vertical Airway.
        '''</summary>
        Public ReadOnly Property CostPerAreaVert() As String
            Get
                Return ResourceManager.GetString("CostPerAreaVert", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Per Area Vertical Airway for Constant Area and $ per Meter for equal area and perimeter. if both values are not zero then it will chosen based on Constant Area value..
        '''</summary>
        Public ReadOnly Property CostPerAreaVertDescription() As String
            Get
                Return ResourceManager.GetString("CostPerAreaVertDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Per Metre Horizontal Airway.
        '''</summary>
        Public ReadOnly Property CostPerMetreHoriz() As String
            Get
                Return ResourceManager.GetString("CostPerMetreHoriz", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cost Per Metre Horizontal Airway is the total cost per unit length of horizontal airways for Variable Area airway..
        '''</summary>
        Public ReadOnly Property CostPerMetreHorizDescription() As String
            Get
                Return ResourceManager.GetString("CostPerMetreHorizDescription", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
