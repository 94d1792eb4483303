Namespace My

    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"),Boolean)
            End Get
            Set
                Me("AutoUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property useGradientSolver() As Boolean
            Get
                Return CType(Me("useGradientSolver"),Boolean)
            End Get
            Set
                Me("useGradientSolver") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaExplosive() As Boolean
            Get
                Return CType(Me("optionDynaExplosive"),Boolean)
            End Get
            Set
                Me("optionDynaExplosive") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RunAirSimulationBeforeDynamicSimulation() As Boolean
            Get
                Return CType(Me("RunAirSimulationBeforeDynamicSimulation"),Boolean)
            End Get
            Set
                Me("RunAirSimulationBeforeDynamicSimulation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("27")>  _
        Public Property LockState() As Integer
            Get
                Return CType(Me("LockState"),Integer)
            End Get
            Set
                Me("LockState") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MibeviaFan5060() As Integer
            Get
                Return CType(Me("MibeviaFan5060"),Integer)
            End Get
            Set
                Me("MibeviaFan5060") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MibeviaFanVariable() As String
            Get
                Return CType(Me("MibeviaFanVariable"),String)
            End Get
            Set
                Me("MibeviaFanVariable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DynamicSimConstrainTime() As Boolean
            Get
                Return CType(Me("DynamicSimConstrainTime"),Boolean)
            End Get
            Set
                Me("DynamicSimConstrainTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ChartColoursReset() As Boolean
            Get
                Return CType(Me("ChartColoursReset"),Boolean)
            End Get
            Set
                Me("ChartColoursReset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property WindowMax() As Boolean
            Get
                Return CType(Me("WindowMax"),Boolean)
            End Get
            Set
                Me("WindowMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("800, 600")>  _
        Public Property WindowsSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("WindowsSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("WindowsSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ExportDataBoxes() As Boolean
            Get
                Return CType(Me("ExportDataBoxes"),Boolean)
            End Get
            Set
                Me("ExportDataBoxes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property VentlogAutoAddFavourites() As Boolean
            Get
                Return CType(Me("VentlogAutoAddFavourites"),Boolean)
            End Get
            Set
                Me("VentlogAutoAddFavourites") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property VentlogAutoAddVolume() As Boolean
            Get
                Return CType(Me("VentlogAutoAddVolume"),Boolean)
            End Get
            Set
                Me("VentlogAutoAddVolume") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogAutoAddWBTemp() As Boolean
            Get
                Return CType(Me("VentlogAutoAddWBTemp"),Boolean)
            End Get
            Set
                Me("VentlogAutoAddWBTemp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property VentlogShowSiteStatus() As Boolean
            Get
                Return CType(Me("VentlogShowSiteStatus"),Boolean)
            End Get
            Set
                Me("VentlogShowSiteStatus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogShowReasonForReading() As Boolean
            Get
                Return CType(Me("VentlogShowReasonForReading"),Boolean)
            End Get
            Set
                Me("VentlogShowReasonForReading") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogShowActivity() As Boolean
            Get
                Return CType(Me("VentlogShowActivity"),Boolean)
            End Get
            Set
                Me("VentlogShowActivity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogShowPersonnelPresent() As Boolean
            Get
                Return CType(Me("VentlogShowPersonnelPresent"),Boolean)
            End Get
            Set
                Me("VentlogShowPersonnelPresent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogShowRespiratoryProtection() As Boolean
            Get
                Return CType(Me("VentlogShowRespiratoryProtection"),Boolean)
            End Get
            Set
                Me("VentlogShowRespiratoryProtection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property RoomEditFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("RoomEditFormLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("RoomEditFormLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property DoorEditFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("DoorEditFormLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("DoorEditFormLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AlarmManagerSuppressWarnings() As Boolean
            Get
                Return CType(Me("AlarmManagerSuppressWarnings"),Boolean)
            End Get
            Set
                Me("AlarmManagerSuppressWarnings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("smtp.gmail.com")>  _
        Public Property SMTPServer() As String
            Get
                Return CType(Me("SMTPServer"),String)
            End Get
            Set
                Me("SMTPServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("alerts@mail.example")>  _
        Public Property SMTPEmailFrom() As String
            Get
                Return CType(Me("SMTPEmailFrom"),String)
            End Get
            Set
                Me("SMTPEmailFrom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("587")>  _
        Public Property SMTPPort() As Integer
            Get
                Return CType(Me("SMTPPort"),Integer)
            End Get
            Set
                Me("SMTPPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SMTPAuthMeth() As Integer
            Get
                Return CType(Me("SMTPAuthMeth"),Integer)
            End Get
            Set
                Me("SMTPAuthMeth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SMTP_PASSWORD_PLACEHOLDER")>  _
        Public Property SMTPPassword() As String
            Get
                Return CType(Me("SMTPPassword"),String)
            End Get
            Set
                Me("SMTPPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AlarmEmailTo() As String
            Get
                Return CType(Me("AlarmEmailTo"),String)
            End Get
            Set
                Me("AlarmEmailTo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SMTPUseSSL() As Boolean
            Get
                Return CType(Me("SMTPUseSSL"),Boolean)
            End Get
            Set
                Me("SMTPUseSSL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property EmailSendMethod() As Integer
            Get
                Return CType(Me("EmailSendMethod"),Integer)
            End Get
            Set
                Me("EmailSendMethod") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueSiteName() As String
            Get
                Return CType(Me("LicLastValueSiteName"),String)
            End Get
            Set
                Me("LicLastValueSiteName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueCompanyName() As String
            Get
                Return CType(Me("LicLastValueCompanyName"),String)
            End Get
            Set
                Me("LicLastValueCompanyName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueLicNumber() As String
            Get
                Return CType(Me("LicLastValueLicNumber"),String)
            End Get
            Set
                Me("LicLastValueLicNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueVersionLabel() As String
            Get
                Return CType(Me("LicLastValueVersionLabel"),String)
            End Get
            Set
                Me("LicLastValueVersionLabel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueMaintExpiry() As String
            Get
                Return CType(Me("LicLastValueMaintExpiry"),String)
            End Get
            Set
                Me("LicLastValueMaintExpiry") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueType() As String
            Get
                Return CType(Me("LicLastValueType"),String)
            End Get
            Set
                Me("LicLastValueType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportAlignTextWAirways() As Boolean
            Get
                Return CType(Me("ExportAlignTextWAirways"),Boolean)
            End Get
            Set
                Me("ExportAlignTextWAirways") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowDrawingAirwayAngle() As Boolean
            Get
                Return CType(Me("ShowDrawingAirwayAngle"),Boolean)
            End Get
            Set
                Me("ShowDrawingAirwayAngle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowDrawingAirwayLength() As Boolean
            Get
                Return CType(Me("ShowDrawingAirwayLength"),Boolean)
            End Get
            Set
                Me("ShowDrawingAirwayLength") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctFrictionFType() As Short
            Get
                Return CType(Me("DuctFrictionFType"),Short)
            End Get
            Set
                Me("DuctFrictionFType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ConveyorXOffset() As Single
            Get
                Return CType(Me("ConveyorXOffset"),Single)
            End Get
            Set
                Me("ConveyorXOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-5")>  _
        Public Property ConveyorZOffset() As Single
            Get
                Return CType(Me("ConveyorZOffset"),Single)
            End Get
            Set
                Me("ConveyorZOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("42")>  _
        Public Property ConveyorTemperatureIn() As Single
            Get
                Return CType(Me("ConveyorTemperatureIn"),Single)
            End Get
            Set
                Me("ConveyorTemperatureIn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("35")>  _
        Public Property ConveyorTemperatureOut() As Single
            Get
                Return CType(Me("ConveyorTemperatureOut"),Single)
            End Get
            Set
                Me("ConveyorTemperatureOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ConveyorTemperatureMethod() As Integer
            Get
                Return CType(Me("ConveyorTemperatureMethod"),Integer)
            End Get
            Set
                Me("ConveyorTemperatureMethod") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property ConveyorMassFlowRate() As Single
            Get
                Return CType(Me("ConveyorMassFlowRate"),Single)
            End Get
            Set
                Me("ConveyorMassFlowRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.2")>  _
        Public Property ConveyorOreThickness() As Single
            Get
                Return CType(Me("ConveyorOreThickness"),Single)
            End Get
            Set
                Me("ConveyorOreThickness") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.03")>  _
        Public Property ConveyorOreRoughness() As Single
            Get
                Return CType(Me("ConveyorOreRoughness"),Single)
            End Get
            Set
                Me("ConveyorOreRoughness") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.15")>  _
        Public Property ConveyorOreWetnessFraction() As Single
            Get
                Return CType(Me("ConveyorOreWetnessFraction"),Single)
            End Get
            Set
                Me("ConveyorOreWetnessFraction") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property ConveyorWidth() As Single
            Get
                Return CType(Me("ConveyorWidth"),Single)
            End Get
            Set
                Me("ConveyorWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property ConveyorVelocity() As Single
            Get
                Return CType(Me("ConveyorVelocity"),Single)
            End Get
            Set
                Me("ConveyorVelocity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1500")>  _
        Public Property ConveyorPowerLoaded() As Single
            Get
                Return CType(Me("ConveyorPowerLoaded"),Single)
            End Get
            Set
                Me("ConveyorPowerLoaded") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("800")>  _
        Public Property ConveyorPowerUnloaded() As Single
            Get
                Return CType(Me("ConveyorPowerUnloaded"),Single)
            End Get
            Set
                Me("ConveyorPowerUnloaded") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.5")>  _
        Public Property ConveyorTimeFractionLoaded() As Single
            Get
                Return CType(Me("ConveyorTimeFractionLoaded"),Single)
            End Get
            Set
                Me("ConveyorTimeFractionLoaded") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.3")>  _
        Public Property ConveyorTimeFractionUnLoaded() As Single
            Get
                Return CType(Me("ConveyorTimeFractionUnLoaded"),Single)
            End Get
            Set
                Me("ConveyorTimeFractionUnLoaded") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ConveyorRockType() As Short
            Get
                Return CType(Me("ConveyorRockType"),Short)
            End Get
            Set
                Me("ConveyorRockType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ConveyorFixFlowRates() As Boolean
            Get
                Return CType(Me("ConveyorFixFlowRates"),Boolean)
            End Get
            Set
                Me("ConveyorFixFlowRates") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaCavingBlast() As Boolean
            Get
                Return CType(Me("optionDynaCavingBlast"),Boolean)
            End Get
            Set
                Me("optionDynaCavingBlast") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DynamicSimAutoStart() As Boolean
            Get
                Return CType(Me("DynamicSimAutoStart"),Boolean)
            End Get
            Set
                Me("DynamicSimAutoStart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DynamicSimAllowReplay() As Boolean
            Get
                Return CType(Me("DynamicSimAllowReplay"),Boolean)
            End Get
            Set
                Me("DynamicSimAllowReplay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VentsimVersion() As String
            Get
                Return CType(Me("VentsimVersion"),String)
            End Get
            Set
                Me("VentsimVersion") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property scriptFiles() As String
            Get
                Return CType(Me("scriptFiles"),String)
            End Get
            Set
                Me("scriptFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FirstInstall() As Boolean
            Get
                Return CType(Me("FirstInstall"),Boolean)
            End Get
            Set
                Me("FirstInstall") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExportDataSize() As String
            Get
                Return CType(Me("ExportDataSize"),String)
            End Get
            Set
                Me("ExportDataSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExportNodeSize() As String
            Get
                Return CType(Me("ExportNodeSize"),String)
            End Get
            Set
                Me("ExportNodeSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExportTextSize() As String
            Get
                Return CType(Me("ExportTextSize"),String)
            End Get
            Set
                Me("ExportTextSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExportNodeCircleSize() As String
            Get
                Return CType(Me("ExportNodeCircleSize"),String)
            End Get
            Set
                Me("ExportNodeCircleSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ExportArrowSize() As String
            Get
                Return CType(Me("ExportArrowSize"),String)
            End Get
            Set
                Me("ExportArrowSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportWire() As Boolean
            Get
                Return CType(Me("ExportWire"),Boolean)
            End Get
            Set
                Me("ExportWire") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportSolid() As Boolean
            Get
                Return CType(Me("ExportSolid"),Boolean)
            End Get
            Set
                Me("ExportSolid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportTextData() As Boolean
            Get
                Return CType(Me("ExportTextData"),Boolean)
            End Get
            Set
                Me("ExportTextData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportTextNode() As Boolean
            Get
                Return CType(Me("ExportTextNode"),Boolean)
            End Get
            Set
                Me("ExportTextNode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportTextAirway() As Boolean
            Get
                Return CType(Me("ExportTextAirway"),Boolean)
            End Get
            Set
                Me("ExportTextAirway") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportReference() As Boolean
            Get
                Return CType(Me("ExportReference"),Boolean)
            End Get
            Set
                Me("ExportReference") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportVisible() As Boolean
            Get
                Return CType(Me("ExportVisible"),Boolean)
            End Get
            Set
                Me("ExportVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportLineArrows() As Boolean
            Get
                Return CType(Me("ExportLineArrows"),Boolean)
            End Get
            Set
                Me("ExportLineArrows") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Export3DArrows() As Boolean
            Get
                Return CType(Me("Export3DArrows"),Boolean)
            End Get
            Set
                Me("Export3DArrows") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExportNodes() As Boolean
            Get
                Return CType(Me("ExportNodes"),Boolean)
            End Get
            Set
                Me("ExportNodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctSize() As Single
            Get
                Return CType(Me("DuctSize"),Single)
            End Get
            Set
                Me("DuctSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctLeakageR() As Single
            Get
                Return CType(Me("DuctLeakageR"),Single)
            End Get
            Set
                Me("DuctLeakageR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctFrictionF() As Single
            Get
                Return CType(Me("DuctFrictionF"),Single)
            End Get
            Set
                Me("DuctFrictionF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctInterval() As Single
            Get
                Return CType(Me("DuctInterval"),Single)
            End Get
            Set
                Me("DuctInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property maxAirwayNo() As Integer
            Get
                Return CType(Me("maxAirwayNo"),Integer)
            End Get
            Set
                Me("maxAirwayNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property maxRefNo() As Integer
            Get
                Return CType(Me("maxRefNo"),Integer)
            End Get
            Set
                Me("maxRefNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WaterwayZOffset() As Single
            Get
                Return CType(Me("WaterwayZOffset"),Single)
            End Get
            Set
                Me("WaterwayZOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WaterwayXOffset() As Single
            Get
                Return CType(Me("WaterwayXOffset"),Single)
            End Get
            Set
                Me("WaterwayXOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WaterwayTemperatureIn() As Single
            Get
                Return CType(Me("WaterwayTemperatureIn"),Single)
            End Get
            Set
                Me("WaterwayTemperatureIn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WaterwayTemperatureOut() As Single
            Get
                Return CType(Me("WaterwayTemperatureOut"),Single)
            End Get
            Set
                Me("WaterwayTemperatureOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WaterwayFlowVolume() As Single
            Get
                Return CType(Me("WaterwayFlowVolume"),Single)
            End Get
            Set
                Me("WaterwayFlowVolume") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WaterwayDepth() As Single
            Get
                Return CType(Me("WaterwayDepth"),Single)
            End Get
            Set
                Me("WaterwayDepth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WaterwayWidth() As Single
            Get
                Return CType(Me("WaterwayWidth"),Single)
            End Get
            Set
                Me("WaterwayWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WaterwayFixFlowRates() As Boolean
            Get
                Return CType(Me("WaterwayFixFlowRates"),Boolean)
            End Get
            Set
                Me("WaterwayFixFlowRates") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctXOffset() As Single
            Get
                Return CType(Me("DuctXOffset"),Single)
            End Get
            Set
                Me("DuctXOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctZOffset() As Single
            Get
                Return CType(Me("DuctZOffset"),Single)
            End Get
            Set
                Me("DuctZOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property convertSearchEllipse() As Single
            Get
                Return CType(Me("convertSearchEllipse"),Single)
            End Get
            Set
                Me("convertSearchEllipse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property spreadSheetSettings() As String
            Get
                Return CType(Me("spreadSheetSettings"),String)
            End Get
            Set
                Me("spreadSheetSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"),String)
            End Get
            Set
                Me("ConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SensorString() As String
            Get
                Return CType(Me("SensorString"),String)
            End Get
            Set
                Me("SensorString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property presetSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("presetSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("presetSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Use3DMouse() As Boolean
            Get
                Return CType(Me("Use3DMouse"),Boolean)
            End Get
            Set
                Me("Use3DMouse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property myLogger() As String
            Get
                Return CType(Me("myLogger"),String)
            End Get
            Set
                Me("myLogger") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fanEditShowIndividual() As Boolean
            Get
                Return CType(Me("fanEditShowIndividual"),Boolean)
            End Get
            Set
                Me("fanEditShowIndividual") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property autoSave() As Single
            Get
                Return CType(Me("autoSave"),Single)
            End Get
            Set
                Me("autoSave") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property autoSaveFlag() As Boolean
            Get
                Return CType(Me("autoSaveFlag"),Boolean)
            End Get
            Set
                Me("autoSaveFlag") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property drawGradient() As Single
            Get
                Return CType(Me("drawGradient"),Single)
            End Get
            Set
                Me("drawGradient") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property autoLicense() As Boolean
            Get
                Return CType(Me("autoLicense"),Boolean)
            End Get
            Set
                Me("autoLicense") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property snapTolerance() As Single
            Get
                Return CType(Me("snapTolerance"),Single)
            End Get
            Set
                Me("snapTolerance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property textRenderType() As Integer
            Get
                Return CType(Me("textRenderType"),Integer)
            End Get
            Set
                Me("textRenderType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property tempPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("tempPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("tempPos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posCol() As Global.System.Drawing.Point
            Get
                Return CType(Me("posCol"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posCol") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posRef() As Global.System.Drawing.Point
            Get
                Return CType(Me("posRef"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posRef") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posPreset() As Global.System.Drawing.Point
            Get
                Return CType(Me("posPreset"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posPreset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posError() As Global.System.Drawing.Point
            Get
                Return CType(Me("posError"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posError") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posSelect() As Global.System.Drawing.Point
            Get
                Return CType(Me("posSelect"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posSelect") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rampRadius() As Single
            Get
                Return CType(Me("rampRadius"),Single)
            End Get
            Set
                Me("rampRadius") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rampSegments() As Integer
            Get
                Return CType(Me("rampSegments"),Integer)
            End Get
            Set
                Me("rampSegments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rampBearing() As Single
            Get
                Return CType(Me("rampBearing"),Single)
            End Get
            Set
                Me("rampBearing") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RampGradient() As Single
            Get
                Return CType(Me("RampGradient"),Single)
            End Get
            Set
                Me("RampGradient") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rampStraight() As Single
            Get
                Return CType(Me("rampStraight"),Single)
            End Get
            Set
                Me("rampStraight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rampHeight() As Single
            Get
                Return CType(Me("rampHeight"),Single)
            End Get
            Set
                Me("rampHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rampRadius2() As Single
            Get
                Return CType(Me("rampRadius2"),Single)
            End Get
            Set
                Me("rampRadius2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rampStraight2() As Single
            Get
                Return CType(Me("rampStraight2"),Single)
            End Get
            Set
                Me("rampStraight2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rampSlopeType() As Integer
            Get
                Return CType(Me("rampSlopeType"),Integer)
            End Get
            Set
                Me("rampSlopeType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property dlgSmokeLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("dlgSmokeLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("dlgSmokeLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property splineDist() As Single
            Get
                Return CType(Me("splineDist"),Single)
            End Get
            Set
                Me("splineDist") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property splineFilter() As Boolean
            Get
                Return CType(Me("splineFilter"),Boolean)
            End Get
            Set
                Me("splineFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property stripTopPos() As Integer
            Get
                Return CType(Me("stripTopPos"),Integer)
            End Get
            Set
                Me("stripTopPos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property stripSidePos() As Integer
            Get
                Return CType(Me("stripSidePos"),Integer)
            End Get
            Set
                Me("stripSidePos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property stripTopVis() As Boolean
            Get
                Return CType(Me("stripTopVis"),Boolean)
            End Get
            Set
                Me("stripTopVis") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property stripSideVis() As Boolean
            Get
                Return CType(Me("stripSideVis"),Boolean)
            End Get
            Set
                Me("stripSideVis") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TxtToFront() As Boolean
            Get
                Return CType(Me("TxtToFront"),Boolean)
            End Get
            Set
                Me("TxtToFront") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property useMassFlow() As Boolean
            Get
                Return CType(Me("useMassFlow"),Boolean)
            End Get
            Set
                Me("useMassFlow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property languageUser() As Integer
            Get
                Return CType(Me("languageUser"),Integer)
            End Get
            Set
                Me("languageUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkEnableBinding() As Boolean
            Get
                Return CType(Me("FilterChkEnableBinding"),Boolean)
            End Get
            Set
                Me("FilterChkEnableBinding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkEnableSimplify() As Boolean
            Get
                Return CType(Me("FilterChkEnableSimplify"),Boolean)
            End Get
            Set
                Me("FilterChkEnableSimplify") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FilterNmTxtA() As Decimal
            Get
                Return CType(Me("FilterNmTxtA"),Decimal)
            End Get
            Set
                Me("FilterNmTxtA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FilterNmTxtL() As Decimal
            Get
                Return CType(Me("FilterNmTxtL"),Decimal)
            End Get
            Set
                Me("FilterNmTxtL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkCombine() As Boolean
            Get
                Return CType(Me("FilterChkCombine"),Boolean)
            End Get
            Set
                Me("FilterChkCombine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkCheckR() As Boolean
            Get
                Return CType(Me("FilterChkCheckR"),Boolean)
            End Get
            Set
                Me("FilterChkCheckR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkCheckS() As Boolean
            Get
                Return CType(Me("FilterChkCheckS"),Boolean)
            End Get
            Set
                Me("FilterChkCheckS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkCheckK() As Boolean
            Get
                Return CType(Me("FilterChkCheckK"),Boolean)
            End Get
            Set
                Me("FilterChkCheckK") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FilterNmBindN() As Decimal
            Get
                Return CType(Me("FilterNmBindN"),Decimal)
            End Get
            Set
                Me("FilterNmBindN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FilterNmBindANodes() As Decimal
            Get
                Return CType(Me("FilterNmBindANodes"),Decimal)
            End Get
            Set
                Me("FilterNmBindANodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FilterNmBindJ() As Decimal
            Get
                Return CType(Me("FilterNmBindJ"),Decimal)
            End Get
            Set
                Me("FilterNmBindJ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FilterNmBindI() As Decimal
            Get
                Return CType(Me("FilterNmBindI"),Decimal)
            End Get
            Set
                Me("FilterNmBindI") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkBindEnds() As Boolean
            Get
                Return CType(Me("FilterChkBindEnds"),Boolean)
            End Get
            Set
                Me("FilterChkBindEnds") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkBindANodes() As Boolean
            Get
                Return CType(Me("FilterChkBindANodes"),Boolean)
            End Get
            Set
                Me("FilterChkBindANodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkBindJ() As Boolean
            Get
                Return CType(Me("FilterChkBindJ"),Boolean)
            End Get
            Set
                Me("FilterChkBindJ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkBindI() As Boolean
            Get
                Return CType(Me("FilterChkBindI"),Boolean)
            End Get
            Set
                Me("FilterChkBindI") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkEnableDup() As Boolean
            Get
                Return CType(Me("FilterChkEnableDup"),Boolean)
            End Get
            Set
                Me("FilterChkEnableDup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctLeakageHoles() As Single
            Get
                Return CType(Me("DuctLeakageHoles"),Single)
            End Get
            Set
                Me("DuctLeakageHoles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctLeakageType() As Integer
            Get
                Return CType(Me("DuctLeakageType"),Integer)
            End Get
            Set
                Me("DuctLeakageType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Transparency() As Integer
            Get
                Return CType(Me("Transparency"),Integer)
            End Get
            Set
                Me("Transparency") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneSize() As Boolean
            Get
                Return CType(Me("cloneSize"),Boolean)
            End Get
            Set
                Me("cloneSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneAirset() As Boolean
            Get
                Return CType(Me("cloneAirset"),Boolean)
            End Get
            Set
                Me("cloneAirset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneDataDisplay() As Boolean
            Get
                Return CType(Me("cloneDataDisplay"),Boolean)
            End Get
            Set
                Me("cloneDataDisplay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneGasSet() As Boolean
            Get
                Return CType(Me("cloneGasSet"),Boolean)
            End Get
            Set
                Me("cloneGasSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneHeatSet() As Boolean
            Get
                Return CType(Me("cloneHeatSet"),Boolean)
            End Get
            Set
                Me("cloneHeatSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneLengthSet() As Boolean
            Get
                Return CType(Me("cloneLengthSet"),Boolean)
            End Get
            Set
                Me("cloneLengthSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property clonePrimarySet() As Boolean
            Get
                Return CType(Me("clonePrimarySet"),Boolean)
            End Get
            Set
                Me("clonePrimarySet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneSecond() As Boolean
            Get
                Return CType(Me("cloneSecond"),Boolean)
            End Get
            Set
                Me("cloneSecond") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneShock() As Boolean
            Get
                Return CType(Me("cloneShock"),Boolean)
            End Get
            Set
                Me("cloneShock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneTextNodeEntry() As Boolean
            Get
                Return CType(Me("cloneTextNodeEntry"),Boolean)
            End Get
            Set
                Me("cloneTextNodeEntry") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneTextNodeExit() As Boolean
            Get
                Return CType(Me("cloneTextNodeExit"),Boolean)
            End Get
            Set
                Me("cloneTextNodeExit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneTextAirway() As Boolean
            Get
                Return CType(Me("cloneTextAirway"),Boolean)
            End Get
            Set
                Me("cloneTextAirway") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneTunnelSet() As Boolean
            Get
                Return CType(Me("cloneTunnelSet"),Boolean)
            End Get
            Set
                Me("cloneTunnelSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneWallSet() As Boolean
            Get
                Return CType(Me("cloneWallSet"),Boolean)
            End Get
            Set
                Me("cloneWallSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneResistance() As Boolean
            Get
                Return CType(Me("cloneResistance"),Boolean)
            End Get
            Set
                Me("cloneResistance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneRock() As Boolean
            Get
                Return CType(Me("cloneRock"),Boolean)
            End Get
            Set
                Me("cloneRock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property locationToolData() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationToolData"),Global.System.Drawing.Point)
            End Get
            Set
                Me("locationToolData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property visibleToolData() As Boolean
            Get
                Return CType(Me("visibleToolData"),Boolean)
            End Get
            Set
                Me("visibleToolData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dockedToolData() As Integer
            Get
                Return CType(Me("dockedToolData"),Integer)
            End Get
            Set
                Me("dockedToolData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property locationToolView() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationToolView"),Global.System.Drawing.Point)
            End Get
            Set
                Me("locationToolView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property visibleToolView() As Boolean
            Get
                Return CType(Me("visibleToolView"),Boolean)
            End Get
            Set
                Me("visibleToolView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dockedToolView() As Integer
            Get
                Return CType(Me("dockedToolView"),Integer)
            End Get
            Set
                Me("dockedToolView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property locationLegend() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationLegend"),Global.System.Drawing.Point)
            End Get
            Set
                Me("locationLegend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property visibleLegend() As Boolean
            Get
                Return CType(Me("visibleLegend"),Boolean)
            End Get
            Set
                Me("visibleLegend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property anchorLegend() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("anchorLegend"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("anchorLegend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property legendDesiredHeight() As Integer
            Get
                Return CType(Me("legendDesiredHeight"),Integer)
            End Get
            Set
                Me("legendDesiredHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property previousDynaGraph() As Integer
            Get
                Return CType(Me("previousDynaGraph"),Integer)
            End Get
            Set
                Me("previousDynaGraph") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property autoArrange() As Boolean
            Get
                Return CType(Me("autoArrange"),Boolean)
            End Get
            Set
                Me("autoArrange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dynamicEventButton() As Integer
            Get
                Return CType(Me("dynamicEventButton"),Integer)
            End Get
            Set
                Me("dynamicEventButton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaAir() As Boolean
            Get
                Return CType(Me("optionDynaAir"),Boolean)
            End Get
            Set
                Me("optionDynaAir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaCont() As Boolean
            Get
                Return CType(Me("optionDynaCont"),Boolean)
            End Get
            Set
                Me("optionDynaCont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaHeat() As Boolean
            Get
                Return CType(Me("optionDynaHeat"),Boolean)
            End Get
            Set
                Me("optionDynaHeat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaGas() As Boolean
            Get
                Return CType(Me("optionDynaGas"),Boolean)
            End Get
            Set
                Me("optionDynaGas") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property contamEventButton() As Integer
            Get
                Return CType(Me("contamEventButton"),Integer)
            End Get
            Set
                Me("contamEventButton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fireEventButton() As Integer
            Get
                Return CType(Me("fireEventButton"),Integer)
            End Get
            Set
                Me("fireEventButton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaDPM() As Boolean
            Get
                Return CType(Me("optionDynaDPM"),Boolean)
            End Get
            Set
                Me("optionDynaDPM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneNoteSet() As Boolean
            Get
                Return CType(Me("cloneNoteSet"),Boolean)
            End Get
            Set
                Me("cloneNoteSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InvertZoom() As Boolean
            Get
                Return CType(Me("InvertZoom"),Boolean)
            End Get
            Set
                Me("InvertZoom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SensorDateLimitUpperCheck() As Boolean
            Get
                Return CType(Me("SensorDateLimitUpperCheck"),Boolean)
            End Get
            Set
                Me("SensorDateLimitUpperCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property smoothingFactor() As Integer
            Get
                Return CType(Me("smoothingFactor"),Integer)
            End Get
            Set
                Me("smoothingFactor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaRADON() As Boolean
            Get
                Return CType(Me("optionDynaRADON"),Boolean)
            End Get
            Set
                Me("optionDynaRADON") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorTextTransparent() As Boolean
            Get
                Return CType(Me("vectorTextTransparent"),Boolean)
            End Get
            Set
                Me("vectorTextTransparent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property vectorTextSize() As Integer
            Get
                Return CType(Me("vectorTextSize"),Integer)
            End Get
            Set
                Me("vectorTextSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property vectorArrowSize() As Integer
            Get
                Return CType(Me("vectorArrowSize"),Integer)
            End Get
            Set
                Me("vectorArrowSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorSolid() As Boolean
            Get
                Return CType(Me("vectorSolid"),Boolean)
            End Get
            Set
                Me("vectorSolid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property vectorLineSize() As Integer
            Get
                Return CType(Me("vectorLineSize"),Integer)
            End Get
            Set
                Me("vectorLineSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property vectorNodeSize() As Integer
            Get
                Return CType(Me("vectorNodeSize"),Integer)
            End Get
            Set
                Me("vectorNodeSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorArrowShow() As Boolean
            Get
                Return CType(Me("vectorArrowShow"),Boolean)
            End Get
            Set
                Me("vectorArrowShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorNodeShow() As Boolean
            Get
                Return CType(Me("vectorNodeShow"),Boolean)
            End Get
            Set
                Me("vectorNodeShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorTextShow() As Boolean
            Get
                Return CType(Me("vectorTextShow"),Boolean)
            End Get
            Set
                Me("vectorTextShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorIconShow() As Boolean
            Get
                Return CType(Me("vectorIconShow"),Boolean)
            End Get
            Set
                Me("vectorIconShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property vectorIconSize() As Integer
            Get
                Return CType(Me("vectorIconSize"),Integer)
            End Get
            Set
                Me("vectorIconSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorGridShow() As Boolean
            Get
                Return CType(Me("vectorGridShow"),Boolean)
            End Get
            Set
                Me("vectorGridShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FilterDivide() As Decimal
            Get
                Return CType(Me("FilterDivide"),Decimal)
            End Get
            Set
                Me("FilterDivide") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property textDensity() As Integer
            Get
                Return CType(Me("textDensity"),Integer)
            End Get
            Set
                Me("textDensity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property legendWidth() As Integer
            Get
                Return CType(Me("legendWidth"),Integer)
            End Get
            Set
                Me("legendWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property newsReader() As Integer
            Get
                Return CType(Me("newsReader"),Integer)
            End Get
            Set
                Me("newsReader") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MasterConnectionString() As String
            Get
                Return CType(Me("MasterConnectionString"),String)
            End Get
            Set
                Me("MasterConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OfflineMode() As Boolean
            Get
                Return CType(Me("OfflineMode"),Boolean)
            End Get
            Set
                Me("OfflineMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Win8Mode() As Boolean
            Get
                Return CType(Me("Win8Mode"),Boolean)
            End Get
            Set
                Me("Win8Mode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorRefShow() As Boolean
            Get
                Return CType(Me("vectorRefShow"),Boolean)
            End Get
            Set
                Me("vectorRefShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property smoothGraphs() As Boolean
            Get
                Return CType(Me("smoothGraphs"),Boolean)
            End Get
            Set
                Me("smoothGraphs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property textScaling() As Single
            Get
                Return CType(Me("textScaling"),Single)
            End Get
            Set
                Me("textScaling") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property maximumResistance2K() As Single
            Get
                Return CType(Me("maximumResistance2K"),Single)
            End Get
            Set
                Me("maximumResistance2K") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Res2KAuto() As Boolean
            Get
                Return CType(Me("Res2KAuto"),Boolean)
            End Get
            Set
                Me("Res2KAuto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ignoreLowPFans() As Boolean
            Get
                Return CType(Me("ignoreLowPFans"),Boolean)
            End Get
            Set
                Me("ignoreLowPFans") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneExcludeSet() As Boolean
            Get
                Return CType(Me("cloneExcludeSet"),Boolean)
            End Get
            Set
                Me("cloneExcludeSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowLogUnits() As Boolean
            Get
                Return CType(Me("ShowLogUnits"),Boolean)
            End Get
            Set
                Me("ShowLogUnits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowDataType() As Boolean
            Get
                Return CType(Me("ShowDataType"),Boolean)
            End Get
            Set
                Me("ShowDataType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowLogDates() As Boolean
            Get
                Return CType(Me("ShowLogDates"),Boolean)
            End Get
            Set
                Me("ShowLogDates") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowLogNames() As Boolean
            Get
                Return CType(Me("ShowLogNames"),Boolean)
            End Get
            Set
                Me("ShowLogNames") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ShowLogMinSize() As Integer
            Get
                Return CType(Me("ShowLogMinSize"),Integer)
            End Get
            Set
                Me("ShowLogMinSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ShowLogMaxSize() As Integer
            Get
                Return CType(Me("ShowLogMaxSize"),Integer)
            End Get
            Set
                Me("ShowLogMaxSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowLogComments() As Boolean
            Get
                Return CType(Me("ShowLogComments"),Boolean)
            End Get
            Set
                Me("ShowLogComments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property asynchronousUpdate() As Boolean
            Get
                Return CType(Me("asynchronousUpdate"),Boolean)
            End Get
            Set
                Me("asynchronousUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property editBoxHeight() As Integer
            Get
                Return CType(Me("editBoxHeight"),Integer)
            End Get
            Set
                Me("editBoxHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property editBoxWidth() As Integer
            Get
                Return CType(Me("editBoxWidth"),Integer)
            End Get
            Set
                Me("editBoxWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseDescriptiveName() As Boolean
            Get
                Return CType(Me("UseDescriptiveName"),Boolean)
            End Get
            Set
                Me("UseDescriptiveName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AntiAliasingQuality() As Integer
            Get
                Return CType(Me("AntiAliasingQuality"),Integer)
            End Get
            Set
                Me("AntiAliasingQuality") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentsimLoading() As Boolean
            Get
                Return CType(Me("VentsimLoading"),Boolean)
            End Get
            Set
                Me("VentsimLoading") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FOM() As Single
            Get
                Return CType(Me("FOM"),Single)
            End Get
            Set
                Me("FOM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FLOW() As Single
            Get
                Return CType(Me("FLOW"),Single)
            End Get
            Set
                Me("FLOW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WATERIN() As Single
            Get
                Return CType(Me("WATERIN"),Single)
            End Get
            Set
                Me("WATERIN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WATEROUT() As Single
            Get
                Return CType(Me("WATEROUT"),Single)
            End Get
            Set
                Me("WATEROUT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property animationSpeed() As Integer
            Get
                Return CType(Me("animationSpeed"),Integer)
            End Get
            Set
                Me("animationSpeed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RecentColour() As Integer
            Get
                Return CType(Me("RecentColour"),Integer)
            End Get
            Set
                Me("RecentColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RecentText() As Integer
            Get
                Return CType(Me("RecentText"),Integer)
            End Get
            Set
                Me("RecentText") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RecentLinked() As Boolean
            Get
                Return CType(Me("RecentLinked"),Boolean)
            End Get
            Set
                Me("RecentLinked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TextBoxForeColor() As Integer
            Get
                Return CType(Me("TextBoxForeColor"),Integer)
            End Get
            Set
                Me("TextBoxForeColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TextBoxBackColor() As Integer
            Get
                Return CType(Me("TextBoxBackColor"),Integer)
            End Get
            Set
                Me("TextBoxBackColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ScaleMessages() As Single
            Get
                Return CType(Me("ScaleMessages"),Single)
            End Get
            Set
                Me("ScaleMessages") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property dynamicGraphicsUpdate() As Boolean
            Get
                Return CType(Me("dynamicGraphicsUpdate"),Boolean)
            End Get
            Set
                Me("dynamicGraphicsUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property locationCloneOptions() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationCloneOptions"),Global.System.Drawing.Point)
            End Get
            Set
                Me("locationCloneOptions") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property LicenseBoxSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("LicenseBoxSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("LicenseBoxSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property sizeEditFull() As Global.System.Drawing.Size
            Get
                Return CType(Me("sizeEditFull"),Global.System.Drawing.Size)
            End Get
            Set
                Me("sizeEditFull") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property zoomSteps() As Single
            Get
                Return CType(Me("zoomSteps"),Single)
            End Get
            Set
                Me("zoomSteps") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MinZoomDistance() As Single
            Get
                Return CType(Me("MinZoomDistance"),Single)
            End Get
            Set
                Me("MinZoomDistance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property refOffset() As Single
            Get
                Return CType(Me("refOffset"),Single)
            End Get
            Set
                Me("refOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property videoQuality() As Integer
            Get
                Return CType(Me("videoQuality"),Integer)
            End Get
            Set
                Me("videoQuality") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property videoFPS() As Single
            Get
                Return CType(Me("videoFPS"),Single)
            End Get
            Set
                Me("videoFPS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property videoHotSpot() As Boolean
            Get
                Return CType(Me("videoHotSpot"),Boolean)
            End Get
            Set
                Me("videoHotSpot") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property videoStopMotionSpeed() As Integer
            Get
                Return CType(Me("videoStopMotionSpeed"),Integer)
            End Get
            Set
                Me("videoStopMotionSpeed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ActiveWindowOnly() As Boolean
            Get
                Return CType(Me("ActiveWindowOnly"),Boolean)
            End Get
            Set
                Me("ActiveWindowOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VideoSize() As Integer
            Get
                Return CType(Me("VideoSize"),Integer)
            End Get
            Set
                Me("VideoSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VideoFormat() As Integer
            Get
                Return CType(Me("VideoFormat"),Integer)
            End Get
            Set
                Me("VideoFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BorrowDate() As Date
            Get
                Return CType(Me("BorrowDate"),Date)
            End Get
            Set
                Me("BorrowDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property videoFolderOpen() As Boolean
            Get
                Return CType(Me("videoFolderOpen"),Boolean)
            End Get
            Set
                Me("videoFolderOpen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property videoFolderStore() As String
            Get
                Return CType(Me("videoFolderStore"),String)
            End Get
            Set
                Me("videoFolderStore") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property videoLaunch() As Boolean
            Get
                Return CType(Me("videoLaunch"),Boolean)
            End Get
            Set
                Me("videoLaunch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ScreenCaptures() As Integer
            Get
                Return CType(Me("ScreenCaptures"),Integer)
            End Get
            Set
                Me("ScreenCaptures") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MultiFluxEngine() As String
            Get
                Return CType(Me("MultiFluxEngine"),String)
            End Get
            Set
                Me("MultiFluxEngine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Tesselation() As Integer
            Get
                Return CType(Me("Tesselation"),Integer)
            End Get
            Set
                Me("Tesselation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CurveSegments() As Integer
            Get
                Return CType(Me("CurveSegments"),Integer)
            End Get
            Set
                Me("CurveSegments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IgnoreHatching() As Boolean
            Get
                Return CType(Me("IgnoreHatching"),Boolean)
            End Get
            Set
                Me("IgnoreHatching") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VentsimServerPort() As Integer
            Get
                Return CType(Me("VentsimServerPort"),Integer)
            End Get
            Set
                Me("VentsimServerPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VentsimServerAddress() As String
            Get
                Return CType(Me("VentsimServerAddress"),String)
            End Get
            Set
                Me("VentsimServerAddress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentsimServerAuto() As Boolean
            Get
                Return CType(Me("VentsimServerAuto"),Boolean)
            End Get
            Set
                Me("VentsimServerAuto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property defaultDXFFilterIndex() As Integer
            Get
                Return CType(Me("defaultDXFFilterIndex"),Integer)
            End Get
            Set
                Me("defaultDXFFilterIndex") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VentsimServerPassword() As String
            Get
                Return CType(Me("VentsimServerPassword"),String)
            End Get
            Set
                Me("VentsimServerPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property gameTonnesHigh() As Single
            Get
                Return CType(Me("gameTonnesHigh"),Single)
            End Get
            Set
                Me("gameTonnesHigh") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property clonePQ() As Boolean
            Get
                Return CType(Me("clonePQ"),Boolean)
            End Get
            Set
                Me("clonePQ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rollBackSplit() As Single
            Get
                Return CType(Me("rollBackSplit"),Single)
            End Get
            Set
                Me("rollBackSplit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MFLicenseLocation() As String
            Get
                Return CType(Me("MFLicenseLocation"),String)
            End Get
            Set
                Me("MFLicenseLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MFLicenseUserName() As String
            Get
                Return CType(Me("MFLicenseUserName"),String)
            End Get
            Set
                Me("MFLicenseUserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MFLicenseEmail() As String
            Get
                Return CType(Me("MFLicenseEmail"),String)
            End Get
            Set
                Me("MFLicenseEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MFLicenseDLLLocation() As String
            Get
                Return CType(Me("MFLicenseDLLLocation"),String)
            End Get
            Set
                Me("MFLicenseDLLLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AlarmSound() As Integer
            Get
                Return CType(Me("AlarmSound"),Integer)
            End Get
            Set
                Me("AlarmSound") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property dynamicScriptFiles() As String
            Get
                Return CType(Me("dynamicScriptFiles"),String)
            End Get
            Set
                Me("dynamicScriptFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Timer1() As Integer
            Get
                Return CType(Me("Timer1"),Integer)
            End Get
            Set
                Me("Timer1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fuseTolerance() As Single
            Get
                Return CType(Me("fuseTolerance"),Single)
            End Get
            Set
                Me("fuseTolerance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IncludeBindDuct() As Boolean
            Get
                Return CType(Me("IncludeBindDuct"),Boolean)
            End Get
            Set
                Me("IncludeBindDuct") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property messageFormSizeX() As Integer
            Get
                Return CType(Me("messageFormSizeX"),Integer)
            End Get
            Set
                Me("messageFormSizeX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property messageFormSizeY() As Integer
            Get
                Return CType(Me("messageFormSizeY"),Integer)
            End Get
            Set
                Me("messageFormSizeY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PreviousLicenseSetting() As Integer
            Get
                Return CType(Me("PreviousLicenseSetting"),Integer)
            End Get
            Set
                Me("PreviousLicenseSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ScriptFileTime() As Integer
            Get
                Return CType(Me("ScriptFileTime"),Integer)
            End Get
            Set
                Me("ScriptFileTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ScriptFileLoops() As Integer
            Get
                Return CType(Me("ScriptFileLoops"),Integer)
            End Get
            Set
                Me("ScriptFileLoops") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RFFileSaveLocation() As String
            Get
                Return CType(Me("RFFileSaveLocation"),String)
            End Get
            Set
                Me("RFFileSaveLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IconSizeChange() As Integer
            Get
                Return CType(Me("IconSizeChange"),Integer)
            End Get
            Set
                Me("IconSizeChange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property autoExclude() As Boolean
            Get
                Return CType(Me("autoExclude"),Boolean)
            End Get
            Set
                Me("autoExclude") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HeatEventButton() As Integer
            Get
                Return CType(Me("HeatEventButton"),Integer)
            End Get
            Set
                Me("HeatEventButton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutoSaveRedundancyCount() As Integer
            Get
                Return CType(Me("AutoSaveRedundancyCount"),Integer)
            End Get
            Set
                Me("AutoSaveRedundancyCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutoArchive() As Integer
            Get
                Return CType(Me("AutoArchive"),Integer)
            End Get
            Set
                Me("AutoArchive") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoArchiveEnabled() As Boolean
            Get
                Return CType(Me("AutoArchiveEnabled"),Boolean)
            End Get
            Set
                Me("AutoArchiveEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DeswikCoordinate() As Integer
            Get
                Return CType(Me("DeswikCoordinate"),Integer)
            End Get
            Set
                Me("DeswikCoordinate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DeswikShape() As Integer
            Get
                Return CType(Me("DeswikShape"),Integer)
            End Get
            Set
                Me("DeswikShape") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property previousShortGraph() As Integer
            Get
                Return CType(Me("previousShortGraph"),Integer)
            End Get
            Set
                Me("previousShortGraph") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property backupSession() As Integer
            Get
                Return CType(Me("backupSession"),Integer)
            End Get
            Set
                Me("backupSession") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property scalePanel() As Boolean
            Get
                Return CType(Me("scalePanel"),Boolean)
            End Get
            Set
                Me("scalePanel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property ScaleLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ScaleLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ScaleLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ScaleWidth() As Integer
            Get
                Return CType(Me("ScaleWidth"),Integer)
            End Get
            Set
                Me("ScaleWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ScaleHeight() As Integer
            Get
                Return CType(Me("ScaleHeight"),Integer)
            End Get
            Set
                Me("ScaleHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property ScaleAnchor() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("ScaleAnchor"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("ScaleAnchor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowWelcome() As Boolean
            Get
                Return CType(Me("ShowWelcome"),Boolean)
            End Get
            Set
                Me("ShowWelcome") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowQuickSettings() As Boolean
            Get
                Return CType(Me("ShowQuickSettings"),Boolean)
            End Get
            Set
                Me("ShowQuickSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VentsimServerLicNumber() As Integer
            Get
                Return CType(Me("VentsimServerLicNumber"),Integer)
            End Get
            Set
                Me("VentsimServerLicNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseUserAgent() As Boolean
            Get
                Return CType(Me("UseUserAgent"),Boolean)
            End Get
            Set
                Me("UseUserAgent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseNetworkCredentials() As Boolean
            Get
                Return CType(Me("UseNetworkCredentials"),Boolean)
            End Get
            Set
                Me("UseNetworkCredentials") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ToolDataVisible() As Boolean
            Get
                Return CType(Me("ToolDataVisible"),Boolean)
            End Get
            Set
                Me("ToolDataVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property ToolDataLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ToolDataLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ToolDataLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ToolViewVisible() As Boolean
            Get
                Return CType(Me("ToolViewVisible"),Boolean)
            End Get
            Set
                Me("ToolViewVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property ToolViewLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ToolViewLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ToolViewLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property ToolDataAnchor() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("ToolDataAnchor"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("ToolDataAnchor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property ToolViewAnchor() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("ToolViewAnchor"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("ToolViewAnchor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaDUST() As Boolean
            Get
                Return CType(Me("optionDynaDUST"),Boolean)
            End Get
            Set
                Me("optionDynaDUST") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_ImportLineStrings() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportLineStrings"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportLineStrings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_ImportTextStrings() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportTextStrings"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportTextStrings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_ConvertToAirwaySolids() As Boolean
            Get
                Return CType(Me("ReferenceImport_ConvertToAirwaySolids"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ConvertToAirwaySolids") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_ImportSurfaces() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportSurfaces"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportSurfaces") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_KeepExistingReferences() As Boolean
            Get
                Return CType(Me("ReferenceImport_KeepExistingReferences"),Boolean)
            End Get
            Set
                Me("ReferenceImport_KeepExistingReferences") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_WireframedOnly() As Boolean
            Get
                Return CType(Me("ReferenceImport_WireframedOnly"),Boolean)
            End Get
            Set
                Me("ReferenceImport_WireframedOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_ImportHatching() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportHatching"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportHatching") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ReferenceImport_Color() As Integer
            Get
                Return CType(Me("ReferenceImport_Color"),Integer)
            End Get
            Set
                Me("ReferenceImport_Color") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ReferenceImport_Transparency() As Integer
            Get
                Return CType(Me("ReferenceImport_Transparency"),Integer)
            End Get
            Set
                Me("ReferenceImport_Transparency") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_UseReferenceColors() As Boolean
            Get
                Return CType(Me("ReferenceImport_UseReferenceColors"),Boolean)
            End Get
            Set
                Me("ReferenceImport_UseReferenceColors") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_ImportAllLayers() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportAllLayers"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportAllLayers") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_SplitLayerByNames() As Boolean
            Get
                Return CType(Me("ReferenceImport_SplitLayerByNames"),Boolean)
            End Get
            Set
                Me("ReferenceImport_SplitLayerByNames") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_SplitLayerByColors() As Boolean
            Get
                Return CType(Me("ReferenceImport_SplitLayerByColors"),Boolean)
            End Get
            Set
                Me("ReferenceImport_SplitLayerByColors") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ReferenceImport_FilterSplines() As Single
            Get
                Return CType(Me("ReferenceImport_FilterSplines"),Single)
            End Get
            Set
                Me("ReferenceImport_FilterSplines") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ReferenceImport_CurveSegments() As Integer
            Get
                Return CType(Me("ReferenceImport_CurveSegments"),Integer)
            End Get
            Set
                Me("ReferenceImport_CurveSegments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ReferenceImport_TriangleTesselation() As Integer
            Get
                Return CType(Me("ReferenceImport_TriangleTesselation"),Integer)
            End Get
            Set
                Me("ReferenceImport_TriangleTesselation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property dynamicFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("dynamicFormLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("dynamicFormLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ChartUpperBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartUpperBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartUpperBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ChartLowerBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartLowerBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartLowerBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ChartFontColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartFontColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartFontColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ChartLineWidth() As Integer
            Get
                Return CType(Me("ChartLineWidth"),Integer)
            End Get
            Set
                Me("ChartLineWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ChartPointWidth() As Integer
            Get
                Return CType(Me("ChartPointWidth"),Integer)
            End Get
            Set
                Me("ChartPointWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ChartColumnWidth() As Integer
            Get
                Return CType(Me("ChartColumnWidth"),Integer)
            End Get
            Set
                Me("ChartColumnWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Point")>  _
        Public Property ChartTypeVentLog() As Global.System.Windows.Forms.DataVisualization.Charting.SeriesChartType
            Get
                Return CType(Me("ChartTypeVentLog"),Global.System.Windows.Forms.DataVisualization.Charting.SeriesChartType)
            End Get
            Set
                Me("ChartTypeVentLog") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ChartShowPoints() As Boolean
            Get
                Return CType(Me("ChartShowPoints"),Boolean)
            End Get
            Set
                Me("ChartShowPoints") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PressureUpperBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("PressureUpperBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PressureUpperBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PressureLowerBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("PressureLowerBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PressureLowerBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EfficiencyUpperBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EfficiencyUpperBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EfficiencyUpperBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EfficiencyLowerBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EfficiencyLowerBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EfficiencyLowerBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PowerUpperBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("PowerUpperBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PowerUpperBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PowerLowerBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("PowerLowerBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PowerLowerBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctThickness() As Single
            Get
                Return CType(Me("DuctThickness"),Single)
            End Get
            Set
                Me("DuctThickness") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctThermalConductivity() As Single
            Get
                Return CType(Me("DuctThermalConductivity"),Single)
            End Get
            Set
                Me("DuctThermalConductivity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EscapeRouteChartLabelFontColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EscapeRouteChartLabelFontColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EscapeRouteChartLabelFontColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EscapeRouteChartLabelBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EscapeRouteChartLabelBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EscapeRouteChartLabelBackColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EscapeRouteChartLabelBorderColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EscapeRouteChartLabelBorderColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EscapeRouteChartLabelBorderColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ChartingColourPallet() As Integer
            Get
                Return CType(Me("ChartingColourPallet"),Integer)
            End Get
            Set
                Me("ChartingColourPallet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ChartingUpperColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartingUpperColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartingUpperColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ChartingLowerColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartingLowerColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartingLowerColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MonitorChartDefaultType() As String
            Get
                Return CType(Me("MonitorChartDefaultType"),String)
            End Get
            Set
                Me("MonitorChartDefaultType") = value
            End Set
        End Property
    End Class
End Namespace
