Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Looks up a localized string similar to Live Scripts.
        '''</summary>
        Public ReadOnly Property LiveScripts() As String
            Get
                Return ResourceManager.GetString("LiveScripts", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Refers to the ability to add or update variables in a Live Script..
        '''</summary>
        Public ReadOnly Property LiveScriptsDescription() As String
            Get
                Return ResourceManager.GetString("LiveScriptsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Live stream started.
        '''</summary>
        Public ReadOnly Property LIVEVIDEORECORDINGSTARTED() As String
            Get
                Return ResourceManager.GetString("LIVEVIDEORECORDINGSTARTED", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Live View.
        '''</summary>
        Public ReadOnly Property Liveview() As String
            Get
                Return ResourceManager.GetString("Liveview", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loading data….
        '''</summary>
        Public ReadOnly Property LoadingData() As String
            Get
                Return ResourceManager.GetString("LoadingData", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loading sensors….
        '''</summary>
        Public ReadOnly Property LoadingSensors() As String
            Get
                Return ResourceManager.GetString("LoadingSensors", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to &apos;Load Pressure&apos; on a regulator.
        '''</summary>
        Public ReadOnly Property LoadPressureOnARegulator() As String
            Get
                Return ResourceManager.GetString("LoadPressureOnARegulator", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Local license does not belong to this computer!
        '''
        '''If you believe this is an error, please contact the licensing address.
        '''</summary>
        Public ReadOnly Property LocalLicenseDoesNotBelongToThisComputerIfYouBelieveThisIsAnErrorPleaseContactLicenseVentsimCom() As String
            Get
                Return ResourceManager.GetString("LocalLicenseDoesNotBelongToThisComputerIfYouBelieveThisIsAnErrorPleaseContactLi" & _
                        "censeVentsimCom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Locate the VENT log file to ‘reconnect’ and sync records.
        '''</summary>
        Public ReadOnly Property LocateTheVentLogFileToReconnectAndSyncRecords() As String
            Get
                Return ResourceManager.GetString("LocateTheVentLogFileToReconnectAndSyncRecords", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Location.
        '''</summary>
        Public ReadOnly Property Location() As String
            Get
                Return ResourceManager.GetString("Location", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to LOGARITHMIC DECAY.
        '''</summary>
        Public ReadOnly Property LogarithmicDecay() As String
            Get
                Return ResourceManager.GetString("LogarithmicDecay", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to LOG DATA.
        '''</summary>
        Public ReadOnly Property LogData() As String
            Get
                Return ResourceManager.GetString("LogData", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Log Data Limit.
        '''</summary>
        Public ReadOnly Property LogDataLimit() As String
            Get
                Return ResourceManager.GetString("LogDataLimit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum value displayed by the solver in the log data file..
        '''</summary>
        Public ReadOnly Property LogDataLimitDescription() As String
            Get
                Return ResourceManager.GetString("LogDataLimitDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Log scale can&apos;t start at zero - a value of 1 will be used instead.
        '''</summary>
        Public ReadOnly Property LogScaleCantStartAtZero() As String
            Get
                Return ResourceManager.GetString("LogScaleCantStartAtZero", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to LogTime&lt;TAB&gt;Airway&lt;TAB&gt;Sensor (at start of airway)&lt;TAB&gt;Level&lt;TAB&gt;Max TRACE gas by volume (%)&lt;TAB&gt;Sensor value&lt;TAB&gt;Incoming Airway&lt;TAB&gt;Outgoing Airway.
        '''</summary>
        Public ReadOnly Property LogTime() As String
            Get
                Return ResourceManager.GetString("LogTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Looks for error in NOENTRY/EXIT warnings. Fix unconnected airways. .
        '''</summary>
        Public ReadOnly Property LooksForErrorInNOENTRYEXITWarningsFixUnconnectedAirways() As String
            Get
                Return ResourceManager.GetString("LooksForErrorInNOENTRYEXITWarningsFixUnconnectedAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Looped.
        '''</summary>
        Public ReadOnly Property Looped() As String
            Get
                Return ResourceManager.GetString("Looped", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Looped duplicate airways found..
        '''</summary>
        Public ReadOnly Property LoopedDuplicateAirways() As String
            Get
                Return ResourceManager.GetString("LoopedDuplicateAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Looped duplicate airways not found..
        '''</summary>
        Public ReadOnly Property LoopedDuplicateAirwaysNotFound() As String
            Get
                Return ResourceManager.GetString("LoopedDuplicateAirwaysNotFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss Coefficient.
        '''</summary>
        Public ReadOnly Property LossCoefficient() As String
            Get
                Return ResourceManager.GetString("LossCoefficient", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss Factor.
        '''</summary>
        Public ReadOnly Property LossFactor() As String
            Get
                Return ResourceManager.GetString("LossFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss Factor Type.
        '''</summary>
        Public ReadOnly Property LossFactorType() As String
            Get
                Return ResourceManager.GetString("LossFactorType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss filter (%).
        '''</summary>
        Public ReadOnly Property LossFilter() As String
            Get
                Return ResourceManager.GetString("LossFilter", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss Friction Lgth.
        '''</summary>
        Public ReadOnly Property LossFrictionLgth() As String
            Get
                Return ResourceManager.GetString("LossFrictionLgth", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss Length.
        '''</summary>
        Public ReadOnly Property LossLength() As String
            Get
                Return ResourceManager.GetString("LossLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss Name.
        '''</summary>
        Public ReadOnly Property LossName() As String
            Get
                Return ResourceManager.GetString("LossName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss of pressure due to friction [height x density].
        '''</summary>
        Public ReadOnly Property LossOfPressureDueToFriction() As String
            Get
                Return ResourceManager.GetString("LossOfPressureDueToFriction", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss of pressure Due to friction per unit length.
        '''</summary>
        Public ReadOnly Property LossOfPressureDueToFrictionPerUnitLength() As String
            Get
                Return ResourceManager.GetString("LossOfPressureDueToFrictionPerUnitLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss of pressure due to shock.
        '''</summary>
        Public ReadOnly Property LossOfPressureDueToShock() As String
            Get
                Return ResourceManager.GetString("LossOfPressureDueToShock", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss Shock.
        '''</summary>
        Public ReadOnly Property LossShock() As String
            Get
                Return ResourceManager.GetString("LossShock", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Loss Total.
        '''</summary>
        Public ReadOnly Property LossTotal() As String
            Get
                Return ResourceManager.GetString("LossTotal", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Wall Friction.
        '''</summary>
        Public ReadOnly Property LossWallFriction() As String
            Get
                Return ResourceManager.GetString("LossWallFriction", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Louvre.
        '''</summary>
        Public ReadOnly Property Louvre() As String
            Get
                Return ResourceManager.GetString("Louvre", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Low.
        '''</summary>
        Public ReadOnly Property Low() As String
            Get
                Return ResourceManager.GetString("Low", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Lower limit.
        '''</summary>
        Public ReadOnly Property LowerLimit() As String
            Get
                Return ResourceManager.GetString("LowerLimit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Low K : plastic.
        '''</summary>
        Public ReadOnly Property LowKPlastic() As String
            Get
                Return ResourceManager.GetString("LowKPlastic", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Low/Moderate.
        '''</summary>
        Public ReadOnly Property LowModerate() As String
            Get
                Return ResourceManager.GetString("LowModerate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Low Pressure.
        '''</summary>
        Public ReadOnly Property LowPressure() As String
            Get
                Return ResourceManager.GetString("LowPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Macro_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Macro_128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Macro_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Macro_64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Macros.
        '''</summary>
        Public ReadOnly Property Macros() As String
            Get
                Return ResourceManager.GetString("Macros", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Main Data.
        '''</summary>
        Public ReadOnly Property MainData() As String
            Get
                Return ResourceManager.GetString("MainData", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The Maintenance and Support Agreement has now expired.
        '''</summary>
        Public ReadOnly Property MaintenanceExpired() As String
            Get
                Return ResourceManager.GetString("MaintenanceExpired", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maintenance/support agreement expiry.
        '''</summary>
        Public ReadOnly Property MaintenanceExpiry() As String
            Get
                Return ResourceManager.GetString("MaintenanceExpiry", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maintenance/Support agreement expiry: {0}.
        '''</summary>
        Public ReadOnly Property MaintenanceSupportExpiry() As String
            Get
                Return ResourceManager.GetString("MaintenanceSupportExpiry", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The Maintenance and Support Agreement is still valid until {0}.
        '''</summary>
        Public ReadOnly Property MaintenanceValid() As String
            Get
                Return ResourceManager.GetString("MaintenanceValid", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Main Window.
        '''</summary>
        Public ReadOnly Property MainWindow() As String
            Get
                Return ResourceManager.GetString("MainWindow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Major.
        '''</summary>
        Public ReadOnly Property Major() As String
            Get
                Return ResourceManager.GetString("Major", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Make sure that only the Surface reference contour lines or solids graphics are showing on the screen, that the map origin is respected, and the Reference surface is within the background raster map..
        '''</summary>
        Public ReadOnly Property MakeSureThatOnlyTheSurfaceReferenceContourLinesOrSolidsGraphicsAreShowingOnTheScreen() As String
            Get
                Return ResourceManager.GetString("MakeSureThatOnlyTheSurfaceReferenceContourLinesOrSolidsGraphicsAreShowingOnTheScr" & _
                        "een", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Make sure you have permission and access to connect to FTP service..
        '''</summary>
        Public ReadOnly Property MakeSureYouHaveFTPAccessPermissions() As String
            Get
                Return ResourceManager.GetString("MakeSureYouHaveFTPAccessPermissions", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mapping failed..
        '''</summary>
        Public ReadOnly Property MappingFailed() As String
            Get
                Return ResourceManager.GetString("MappingFailed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to MAR.
        '''</summary>
        Public ReadOnly Property March() As String
            Get
                Return ResourceManager.GetString("March", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mass.
        '''</summary>
        Public ReadOnly Property Mass() As String
            Get
                Return ResourceManager.GetString("Mass", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mass Flow.
        '''</summary>
        Public ReadOnly Property MassFlow() As String
            Get
                Return ResourceManager.GetString("MassFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mass Flow Difference.
        '''</summary>
        Public ReadOnly Property MassFlowDifference() As String
            Get
                Return ResourceManager.GetString("MassFlowDifference", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mass flow of dry air.
        '''</summary>
        Public ReadOnly Property MassFlowDryAir() As String
            Get
                Return ResourceManager.GetString("MassFlowDryAir", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mass Flow Limit.
        '''</summary>
        Public ReadOnly Property MassFlowLimit() As String
            Get
                Return ResourceManager.GetString("MassFlowLimit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum value displayed by the solver (+ or -) in the Mass Flow Smallest Cell Map or during the simulation..
        '''</summary>
        Public ReadOnly Property MassFlowLimitDescription() As String
            Get
                Return ResourceManager.GetString("MassFlowLimitDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mass flow small.
        '''</summary>
        Public ReadOnly Property MassFlowSmall() As String
            Get
                Return ResourceManager.GetString("MassFlowSmall", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mass Injection.
        '''</summary>
        Public ReadOnly Property MassInjection() As String
            Get
                Return ResourceManager.GetString("MassInjection", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Master File.
        '''</summary>
        Public ReadOnly Property MasterFile() As String
            Get
                Return ResourceManager.GetString("MasterFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Master Template file was not found. Would you like to update it. This is highly recommended.
        '''</summary>
        Public ReadOnly Property MasterTemplateFileWasNotFoundAndCouldNotBeUpdated() As String
            Get
                Return ResourceManager.GetString("MasterTemplateFileWasNotFoundAndCouldNotBeUpdated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Match.
        '''</summary>
        Public ReadOnly Property Match() As String
            Get
                Return ResourceManager.GetString("Match", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Match.
        '''</summary>
        Public ReadOnly Property Match1() As String
            Get
                Return ResourceManager.GetString("Match1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Matching; air ways.
        '''</summary>
        Public ReadOnly Property MatchingAirways() As String
            Get
                Return ResourceManager.GetString("MatchingAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Matrix built.
        '''</summary>
        Public ReadOnly Property MatrixBuilt() As String
            Get
                Return ResourceManager.GetString("MatrixBuilt", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Matrix size.
        '''</summary>
        Public ReadOnly Property MatrixSize() As String
            Get
                Return ResourceManager.GetString("MatrixSize", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Matrix solver intermediate results.
        '''</summary>
        Public ReadOnly Property MatrixSolverrQTolerance() As String
            Get
                Return ResourceManager.GetString("MatrixSolverrQTolerance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The monitoring rate of the intermediate results computed from the solver during execution..
        '''</summary>
        Public ReadOnly Property MatrixSolverrQToleranceDescription() As String
            Get
                Return ResourceManager.GetString("MatrixSolverrQToleranceDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Percentage density variation tolerance.
        '''</summary>
        Public ReadOnly Property MaxAllowableDensityVariationPercentage() As String
            Get
                Return ResourceManager.GetString("MaxAllowableDensityVariationPercentage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum variation in density within the ventilation system..
        '''</summary>
        Public ReadOnly Property MaxAllowableDensityVariationPercentageDescription() As String
            Get
                Return ResourceManager.GetString("MaxAllowableDensityVariationPercentageDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum Distance from Mine for Search.
        '''</summary>
        Public ReadOnly Property MaxDistanceEscapeRouteSearch() As String
            Get
                Return ResourceManager.GetString("MaxDistanceEscapeRouteSearch", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum number of airways a group can be away from the mine for an escape search..
        '''</summary>
        Public ReadOnly Property MaxDistanceEscapeRouteSearchDescription() As String
            Get
                Return ResourceManager.GetString("MaxDistanceEscapeRouteSearchDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Max. Duct Length.
        '''</summary>
        Public ReadOnly Property MaxDuctLength() As String
            Get
                Return ResourceManager.GetString("MaxDuctLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum fan limit reached.
        '''</summary>
        Public ReadOnly Property MaxFanLimitReached() As String
            Get
                Return ResourceManager.GetString("MaxFanLimitReached", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum.
        '''</summary>
        Public ReadOnly Property Maximum() As String
            Get
                Return ResourceManager.GetString("Maximum", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum airway divisions.
        '''</summary>
        Public ReadOnly Property MaximumAirwayDivisions() As String
            Get
                Return ResourceManager.GetString("MaximumAirwayDivisions", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to An airway division or ‘split’ occurs when airways or nodes are removed (deleted) from the model..
        '''</summary>
        Public ReadOnly Property MaximumAirwayDivisionsDescription() As String
            Get
                Return ResourceManager.GetString("MaximumAirwayDivisionsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum airway numbers.
        '''</summary>
        Public ReadOnly Property MaximumAirwayNumbers() As String
            Get
                Return ResourceManager.GetString("MaximumAirwayNumbers", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum value allowed as an airway number when adding or editing an airway in a ventilation system..
        '''</summary>
        Public ReadOnly Property MaximumAirwayNumbersDescription() As String
            Get
                Return ResourceManager.GetString("MaximumAirwayNumbersDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum airways expected is set to 100000.
        '''</summary>
        Public ReadOnly Property MaximumAirwaysExpectedIsSetTo100000() As String
            Get
                Return ResourceManager.GetString("MaximumAirwaysExpectedIsSetTo100000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum allowable fixed length.
        '''</summary>
        Public ReadOnly Property MaximumAllowableFixedLength() As String
            Get
                Return ResourceManager.GetString("MaximumAllowableFixedLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum distance away from an exit that air ways around an exhaust fan should be ‘fixed’ for when in reverse flow mode..
        '''</summary>
        Public ReadOnly Property MaximumAllowableFixedLengthDescription() As String
            Get
                Return ResourceManager.GetString("MaximumAllowableFixedLengthDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum calculation increment.
        '''</summary>
        Public ReadOnly Property MaximumCalculationIncrement() As String
            Get
                Return ResourceManager.GetString("MaximumCalculationIncrement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum capacity.
        '''</summary>
        Public ReadOnly Property MaximumCapacity() As String
            Get
                Return ResourceManager.GetString("MaximumCapacity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum expected is set to 10000000.
        '''</summary>
        Public ReadOnly Property MaximumExpectedIsSetTo10000000() As String
            Get
                Return ResourceManager.GetString("MaximumExpectedIsSetTo10000000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum frame rate active.
        '''</summary>
        Public ReadOnly Property MaximumFrameRateActive() As String
            Get
                Return ResourceManager.GetString("MaximumFrameRateActive", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to When the acceptPTPController command is sent to the solver, it is the maximum rate which the solver is allowed to compute whilst a PTP move is running..
        '''</summary>
        Public ReadOnly Property MaximumFrameRateActiveDescription() As String
            Get
                Return ResourceManager.GetString("MaximumFrameRateActiveDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum frame rate inactive.
        '''</summary>
        Public ReadOnly Property MaximumFrameRateInActive() As String
            Get
                Return ResourceManager.GetString("MaximumFrameRateInActive", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to When the acceptPTPController command is sent to the solver, it is the maximum rate which the solver is allowed to compute whilst in a waiting state..
        '''</summary>
        Public ReadOnly Property MaximumFrameRateInActiveDescription() As String
            Get
                Return ResourceManager.GetString("MaximumFrameRateInActiveDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum heat input.
        '''</summary>
        Public ReadOnly Property MaximumHeatInput() As String
            Get
                Return ResourceManager.GetString("MaximumHeatInput", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum value displayed by the solver in the log data file..
        '''</summary>
        Public ReadOnly Property MaximumHeatInputDescription() As String
            Get
                Return ResourceManager.GetString("MaximumHeatInputDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum nodes.
        '''</summary>
        Public ReadOnly Property MaximumNodes() As String
            Get
                Return ResourceManager.GetString("MaximumNodes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum number of nodes allowed in the system..
        '''</summary>
        Public ReadOnly Property MaximumNodesDescription() As String
            Get
                Return ResourceManager.GetString("MaximumNodesDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum of 250 tracks allowed per model.
        '''</summary>
        Public ReadOnly Property MaximumOf250TracksAllowedPerModel() As String
            Get
                Return ResourceManager.GetString("MaximumOf250TracksAllowedPerModel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum pressure above which failure will occur.
        '''</summary>
        Public ReadOnly Property MaximumPressureAboveWhichFailureWillOccur() As String
            Get
                Return ResourceManager.GetString("MaximumPressureAboveWhichFailureWillOccur", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Max Simulated Pressure (Pa).
        '''</summary>
        Public ReadOnly Property MaximumSimulationPressure() As String
            Get
                Return ResourceManager.GetString("MaximumSimulationPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum value displayed by the solver in the log data file..
        '''</summary>
        Public ReadOnly Property MaximumSimulationPressureDescription() As String
            Get
                Return ResourceManager.GetString("MaximumSimulationPressureDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum size icons.
        '''</summary>
        Public ReadOnly Property MaximumSizeIcons() As String
            Get
                Return ResourceManager.GetString("MaximumSizeIcons", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sometimes streaming engineering data across large distances or slow network connections is just too slow. It is normally adustable down as low as 5Kb per second, but you can set higher if the network throughput allows. The lower the maximum size the less details the icon, but the easier it is to send data across connections..
        '''</summary>
        Public ReadOnly Property MaximumSizeIconsDescription() As String
            Get
                Return ResourceManager.GetString("MaximumSizeIconsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum stages in use.
        '''</summary>
        Public ReadOnly Property MaximumStagesInUse() As String
            Get
                Return ResourceManager.GetString("MaximumStagesInUse", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum temp. error.
        '''</summary>
        Public ReadOnly Property MaximumTempError() As String
            Get
                Return ResourceManager.GetString("MaximumTempError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum Velocity Pressure.
        '''</summary>
        Public ReadOnly Property maximumVelocityPressure() As String
            Get
                Return ResourceManager.GetString("maximumVelocityPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum value displayed by the solver in the log data file..
        '''</summary>
        Public ReadOnly Property maximumVelocityPressureDescription() As String
            Get
                Return ResourceManager.GetString("maximumVelocityPressureDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum iterations exceeded.
        '''</summary>
        Public ReadOnly Property MaxIterationsExceeded() As String
            Get
                Return ResourceManager.GetString("MaxIterationsExceeded", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Max. Moisture Release Rate.
        '''</summary>
        Public ReadOnly Property MaxMoistureReleaseRate() As String
            Get
                Return ResourceManager.GetString("MaxMoistureReleaseRate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum value displayed by the solver in the log data file..
        '''</summary>
        Public ReadOnly Property MaxMoistureReleaseRateDescription() As String
            Get
                Return ResourceManager.GetString("MaxMoistureReleaseRateDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Max. Reference Elements.
        '''</summary>
        Public ReadOnly Property MaxRefElements() As String
            Get
                Return ResourceManager.GetString("MaxRefElements", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The maximum number of linear distance elements allowed..
        '''</summary>
        Public ReadOnly Property MaxRefElementsDescription() As String
            Get
                Return ResourceManager.GetString("MaxRefElementsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Max. text items.
        '''</summary>
        Public ReadOnly Property MaxTextItems() As String
            Get
                Return ResourceManager.GetString("MaxTextItems", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Max. Velocity (m/s).
        '''</summary>
        Public ReadOnly Property MaxVelocity() As String
            Get
                Return ResourceManager.GetString("MaxVelocity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to May.
        '''</summary>
        Public ReadOnly Property May() As String
            Get
                Return ResourceManager.GetString("May", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to May become explosive.
        '''</summary>
        Public ReadOnly Property MayBecomeExplosive() As String
            Get
                Return ResourceManager.GetString("MayBecomeExplosive", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to MCS.
        '''</summary>
        Public ReadOnly Property MCS() As String
            Get
                Return ResourceManager.GetString("MCS", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to MCVs.
        '''</summary>
        Public ReadOnly Property MCVs() As String
            Get
                Return ResourceManager.GetString("MCVs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mean.
        '''</summary>
        Public ReadOnly Property Mean() As String
            Get
                Return ResourceManager.GetString("Mean", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mean.
        '''</summary>
        Public ReadOnly Property Mean1() As String
            Get
                Return ResourceManager.GetString("Mean1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mean standard error.
        '''</summary>
        Public ReadOnly Property MeanStandardError() As String
            Get
                Return ResourceManager.GetString("MeanStandardError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mean standard error.
        '''</summary>
        Public ReadOnly Property MeanStandardError1() As String
            Get
                Return ResourceManager.GetString("MeanStandardError1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Measured.
        '''</summary>
        Public ReadOnly Property Measured() As String
            Get
                Return ResourceManager.GetString("Measured", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Memo.
        '''</summary>
        Public ReadOnly Property MemoLabel() As String
            Get
                Return ResourceManager.GetString("MemoLabel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Memory allocation error.
        '''</summary>
        Public ReadOnly Property MemoryAllocationError() As String
            Get
                Return ResourceManager.GetString("MemoryAllocationError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Merge.
        '''</summary>
        Public ReadOnly Property Merge() As String
            Get
                Return ResourceManager.GetString("Merge", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Merged.
        '''</summary>
        Public ReadOnly Property Merged() As String
            Get
                Return ResourceManager.GetString("Merged", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Merging.
        '''</summary>
        Public ReadOnly Property Merging() As String
            Get
                Return ResourceManager.GetString("Merging", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mesh.
        '''</summary>
        Public ReadOnly Property Mesh() As String
            Get
                Return ResourceManager.GetString("Mesh", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mesh fan.
        '''</summary>
        Public ReadOnly Property MeshFan() As String
            Get
                Return ResourceManager.GetString("MeshFan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Triggers a fan reverse action. This can be used when unsteady solving is enabled and the intake air pressure exceeds the maximum..
        '''</summary>
        Public ReadOnly Property MeshFanDescription() As String
            Get
                Return ResourceManager.GetString("MeshFanDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Meshing Failed; Check for discrete loops.
        '''</summary>
        Public ReadOnly Property MeshingFailedCheckForDiscreteLoops() As String
            Get
                Return ResourceManager.GetString("MeshingFailedCheckForDiscreteLoops", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mesh surface.
        '''</summary>
        Public ReadOnly Property MeshSurface() As String
            Get
                Return ResourceManager.GetString("MeshSurface", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Triggers a fan reverse action. This can be used when unsteady solving is enabled and the intake air pressure exceeds the maximum..
        '''</summary>
        Public ReadOnly Property MeshSurfaceDescription() As String
            Get
                Return ResourceManager.GetString("MeshSurfaceDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Message boxes added to stage.
        '''</summary>
        Public ReadOnly Property MessageBoxAddedToStage() As String
            Get
                Return ResourceManager.GetString("MessageBoxAddedToStage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Message boxes.
        '''</summary>
        Public ReadOnly Property MessageBoxes() As String
            Get
                Return ResourceManager.GetString("MessageBoxes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The message boxes are already unique to this stage.
        '''</summary>
        Public ReadOnly Property MessageBoxesAreAlreadyUniqueToThisStage() As String
            Get
                Return ResourceManager.GetString("MessageBoxesAreAlreadyUniqueToThisStage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The message boxes should be deleted.
        '''</summary>
        Public ReadOnly Property MessageBoxesWillBeDeleted() As String
            Get
                Return ResourceManager.GetString("MessageBoxesWillBeDeleted", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Messages.
        '''</summary>
        Public ReadOnly Property Messages() As String
            Get
                Return ResourceManager.GetString("Messages", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Metabolic Rate (latent).
        '''</summary>
        Public ReadOnly Property MetabolicRateLatent() As String
            Get
                Return ResourceManager.GetString("MetabolicRateLatent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Metabolic Rate (sensible).
        '''</summary>
        Public ReadOnly Property MetabolicRateSensible() As String
            Get
                Return ResourceManager.GetString("MetabolicRateSensible", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Methane.
        '''</summary>
        Public ReadOnly Property Methane() As String
            Get
                Return ResourceManager.GetString("Methane", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Methane abatement.
        '''</summary>
        Public ReadOnly Property MethaneAbatement() As String
            Get
                Return ResourceManager.GetString("MethaneAbatement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Methane abatement is simulated according to the methane distribution type as per US Bureau of Mines specification guidelines. Multiple Seams now available for gas distribution.
        '''</summary>
        Public ReadOnly Property MethaneAbatementTooltip() As String
            Get
                Return ResourceManager.GetString("MethaneAbatementTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Metric/Imperial.
        '''</summary>
        Public ReadOnly Property MetricImperial() As String
            Get
                Return ResourceManager.GetString("MetricImperial", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to m H₂0.
        '''</summary>
        Public ReadOnly Property MHead() As String
            Get
                Return ResourceManager.GetString("MHead", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Microsoft Visual Studio installation is incomplete. See requirements in the installation.txt file missing component is …. {0}.
        '''</summary>
        Public ReadOnly Property MicrosoftDriversUnavailable() As String
            Get
                Return ResourceManager.GetString("MicrosoftDriversUnavailable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mid-entry.
        '''</summary>
        Public ReadOnly Property MidEntry() As String
            Get
                Return ResourceManager.GetString("MidEntry", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mid-exit.
        '''</summary>
        Public ReadOnly Property MidExit() As String
            Get
                Return ResourceManager.GetString("MidExit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Millimeters.
        '''</summary>
        Public ReadOnly Property Millimeters() As String
            Get
                Return ResourceManager.GetString("Millimeters", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mine capital savings.
        '''</summary>
        Public ReadOnly Property MineCapitalSavings() As String
            Get
                Return ResourceManager.GetString("MineCapitalSavings", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mine Life.
        '''</summary>
        Public ReadOnly Property MineLife() As String
            Get
                Return ResourceManager.GetString("MineLife", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mine Life (years)..
        '''</summary>
        Public ReadOnly Property MineLifeDescription() As String
            Get
                Return ResourceManager.GetString("MineLifeDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mine power cost.
        '''</summary>
        Public ReadOnly Property MinePowerCost() As String
            Get
                Return ResourceManager.GetString("MinePowerCost", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to The total Power Cost in the Mine (&apos;000&apos;s).  Input by user.    .
        '''</summary>
        Public ReadOnly Property MinePowerCostDescription() As String
            Get
                Return ResourceManager.GetString("MinePowerCostDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Mine Production.
        '''</summary>
        Public ReadOnly Property MineProduction() As String
            Get
                Return ResourceManager.GetString("MineProduction", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
