' Presents the dynamic-simulation options as property-grid entries. Each entry is backed by a
' persisted application setting, read and written through App_Globals.AppGlobal.GetSetting and
' SaveSetting rather than held in a field. Each getter passes a fallback value, which matches its
' DefaultValue attribute where one is given. Numeric getters clamp with Math.Max only on read, so
' a saved value and the value the grid shows can differ. SimulationTotalTime and SmoothingFactor
' are plain auto-properties that live only on the instance. Because the other state sits in the
' settings store, every instance sees edits made through another.
Imports System.ComponentModel
Imports ZalnorexGraphicTypeConverter.NewConverters
Imports VentsimUI.DynamicAnalysis

Namespace GlobalizedPropertyGrid
    ''' <summary>
    ''' The class-level converter governs how the grid displays the object. The Category,
    ''' Description and DefaultValue attributes on each property decide its grouping, its help text
    ''' and when its value is drawn as changed from the default.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimDynamic

        Inherits GlobalizedObject

        ''' <summary>
        ''' The constructor reads nothing; settings are fetched on each property get, so the grid
        ''' shows whatever is stored at that moment.
        ''' </summary>
        Public Sub New()

        End Sub

        <Category("Dynamic")>
        <Description("RunOnStart")>
        <DefaultValue(False)>
        Public Property AutoStart As Boolean
            Get
                ' The setting key "DynamicAutoStart" differs from the property name, so renaming
                ' the property does not move the stored value.
                Return App_Globals.AppGlobal.GetSetting("DynamicAutoStart", False)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting("DynamicAutoStart", value)
            End Set
        End Property

        <Category("Dynamic")>
        <DefaultValue("1")>
        <Description("DynamicSimInterval")>
        Public Property DynamicSimInterval As String
            Get
                ' Kept as a string, so any text typed in the grid is saved as is. The fallback "1"
                ' equals the DefaultValue, so an unsaved setting shows as default.
                Return App_Globals.AppGlobal.GetSetting("DynamicSimInterval", "1")
            End Get
            Set(value As String)
                App_Globals.AppGlobal.SaveSetting("DynamicSimInterval", value)
            End Set
        End Property

        <Category("Dynamic")>
        <DefaultValue(0)>
        <Description("MaximumAirwayDivisions")>
        Public Property MaximumAirwayDivisions As Integer
            Get
                ' Clamps on read only: a stored -4 reads back as 0, while the setter saves
                ' whatever it is given.
                Return Math.Max(0, App_Globals.AppGlobal.GetSetting("MaximumAirwayDivisions", 0))
            End Get
            Set(value As Integer)
                App_Globals.AppGlobal.SaveSetting("MaximumAirwayDivisions", value)
            End Set
        End Property

        <Category("Dynamic")>
        <DefaultValue(60)>
        <Description("MaximumCalculationIncrement")>
        Public Property MaximumCalculationIncrement As Integer
            Get
                ' The fallback 60 equals the DefaultValue attribute; a stored negative such as -1
                ' reads as 0 through Math.Max.
                Return Math.Max(0, App_Globals.AppGlobal.GetSetting("MaximumCalculationIncrement", 60))
            End Get
            Set(value As Integer)
                App_Globals.AppGlobal.SaveSetting("MaximumCalculationIncrement", value)
            End Set
        End Property

        <Category("Dynamic")>
        <DefaultValue("0.01")>
        <Description("DynamicAirAllowableError")>
        Public Property DynamicAirAllowableError As String
            Get
                ' The key "DynamicAllowableError" lacks the "Air" in the property name. The value
                ' stays a string, so text such as "0.01" is saved here without numeric conversion.
                Return App_Globals.AppGlobal.GetSetting("DynamicAllowableError", "0.01")
            End Get
            Set(value As String)
                App_Globals.AppGlobal.SaveSetting("DynamicAllowableError", value)
            End Set
        End Property

        <Category("Dynamic")>
        <DefaultValue(50)>
        <Description("DynamicAirMaxIterations")>
        Public Property DynamicAirMaxIterations As Integer
            Get
                ' The lower bound here is 1 rather than 0, so a stored 0 or negative reads back as
                ' 1.
                Return Math.Max(1, App_Globals.AppGlobal.GetSetting("DynamicAirMaxIterations", 50))
            End Get
            Set(value As Integer)
                App_Globals.AppGlobal.SaveSetting("DynamicAirMaxIterations", value)

            End Set
        End Property

        <Category("Dynamic")>
        <DefaultValue(10)>
        <Description("FrequencyAirflowSimulation")>
        Public Property FrequencyAirflowSimulation As Integer
            Get
                ' Stored under the key "DynamicAirfrequency"; reads below 1 become 1, so a saved 0
                ' returns 1.
                Return Math.Max(1, App_Globals.AppGlobal.GetSetting("DynamicAirfrequency", 10))
            End Get
            Set(value As Integer)
                App_Globals.AppGlobal.SaveSetting("DynamicAirfrequency", value)

            End Set
        End Property

        <Category("Dynamic")>
        <Description("RunInitialGasSimulation")>
        <DefaultValue(True)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RunInitialGasSimulation As Boolean
            Get
                ' The key comes from VSDynamicConstants rather than a literal, so changing that
                ' constant changes which stored value is read and written.
                Return App_Globals.AppGlobal.GetSetting(VSDynamicConstants.SettingRunInitialGasSimulation, True)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting(VSDynamicConstants.SettingRunInitialGasSimulation, value)
            End Set
        End Property


        ''' <summary>
        ''' Auto-property with no settings key: the value lives only on this instance, starts as
        ''' TimeSpan.Zero for each new object and is not saved.
        ''' </summary>
        <Category("Dynamic")>
        <Description("TimeLimitDynamic")>
        Public Property SimulationTotalTime As TimeSpan


        <TypeConverter(GetType(YesNoTypeConverter))>
        <Category("Dynamic")>
        <Description("RestoreOriginalModelCondition")>
        Public Property RestoreOriginalModelCondition As Boolean
            Get
                ' There is no DefaultValue attribute here, so the grid has no default to compare
                ' against even though the getter's fallback is True.
                Return App_Globals.AppGlobal.GetSetting("DynamicRestoreCondition", True)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting("DynamicRestoreCondition", value)
            End Set
        End Property

        <TypeConverter(GetType(YesNoTypeConverter))>
        <Category("Dynamic")>
        <Description("DynamicSimClosePrompt")>
        Public Property DynamicSimClosePrompt As Boolean
            Get
                Return App_Globals.AppGlobal.GetSetting("DynamicSimClosePrompt", True)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting("DynamicSimClosePrompt", value)
            End Set
        End Property

        ''' <summary>
        ''' Unlike its neighbouring Booleans, this property has no YesNoTypeConverter, so the grid
        ''' uses the standard Boolean editor for it.
        ''' </summary>
        <Category("Dynamic")>
        <Description("AlwaysResetNetwork")>
        Public Property AlwaysResetNetwork As Boolean
            Get
                Return App_Globals.AppGlobal.GetSetting(VSDynamicConstants.SettingAlwaysResetNetwork, True)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting(VSDynamicConstants.SettingAlwaysResetNetwork, value)
            End Set
        End Property
        <Category("Dynamic")>
        <DefaultValue(0)>
        <Description("DynamicPause")>
        Public Property DynamicPause As Integer
            Get
                ' Clamped to 0 or more on read; a stored -10 shows as 0.
                Return Math.Max(0, App_Globals.AppGlobal.GetSetting("DynamicPause", 0))

            End Get
            Set(value As Integer)
                App_Globals.AppGlobal.SaveSetting("DynamicPause", value)
            End Set
        End Property


        <TypeConverter(GetType(YesNoTypeConverter))>
        <Category("Dynamic")>
        <DefaultValue(False)>
        <Description("ApplyDiffusion")>
        Public Property ApplyDiffusion As Boolean
            Get
                ' Stored under "DynamicDiffusion"; the fallback False matches the DefaultValue
                ' attribute.
                Return App_Globals.AppGlobal.GetSetting("DynamicDiffusion", False)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting("DynamicDiffusion", value)
            End Set
        End Property


        <Category("Dynamic")>
        <DefaultValue(1)>
        <Description("FrequencyDynamicLog")>
        Public Property FrequencyDynamicLog As Integer
            Get
                ' Floor of 1 on read: a stored 0 or negative shows as 1.
                Return Math.Max(1, App_Globals.AppGlobal.GetSetting("DynamicLogFrequency", 1))


            End Get
            Set(value As Integer)
                App_Globals.AppGlobal.SaveSetting("DynamicLogFrequency", value)

            End Set
        End Property

        <Category("Dynamic")>
        <DefaultValue(50000)>
        <Description("LogDataLimit")>
        Public Property LogDataLimit As Integer
            Get
                ' The fallback 50000 matches the DefaultValue; anything below 1 reads back as 1.
                Return Math.Max(1, App_Globals.AppGlobal.GetSetting(VSDynamicConstants.SettingDynamicLogLimit, 50000))
            End Get
            Set(value As Integer)
                App_Globals.AppGlobal.SaveSetting(VSDynamicConstants.SettingDynamicLogLimit, value)
            End Set
        End Property


        ''' <summary>
        ''' This property has no Category attribute, so the grid groups it with SmoothingFactor
        ''' under its default category rather than under Dynamic.
        ''' </summary>
        <Description("SmoothGraphData")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property SmoothGraphData As Boolean
            Get
                Return App_Globals.AppGlobal.GetSetting(VSDynamicConstants.SettingSmoothDynamicGraphs, False)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting(VSDynamicConstants.SettingSmoothDynamicGraphs, value)
            End Set
        End Property


        ''' <summary>
        ''' Not persisted and uncategorised; it starts at 0 on each new instance.
        ''' </summary>
        <Description("SmoothingFactor")>
        Public Property SmoothingFactor As Integer


        ''' <summary>
        ''' The "Replay" category gives this option its own group in the grid, apart from the
        ''' Dynamic options.
        ''' </summary>
        <Category("Replay")>
        <Description("AllowReplay")>
        <DefaultValue(False)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        Public Property AllowReplay As Boolean
            Get
                Return App_Globals.AppGlobal.GetSetting(VSDynamicConstants.SettingAllowReplay, False)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting(VSDynamicConstants.SettingAllowReplay, value)
            End Set
        End Property

        <Description("UseIsentropicCompressionForCavingBlast")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        <Category("Dynamic")>
        Public Property UseIsentropicCompressionForCavingBlast As Boolean
            Get
                Return App_Globals.AppGlobal.GetSetting(VSDynamicConstants.SettingUseIsentropicCompressionForCavingBlast, False)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting(VSDynamicConstants.SettingUseIsentropicCompressionForCavingBlast, value)
            End Set
        End Property

        <Category("Dynamic")>
        <DefaultValue(True)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <Description("SaveDynamicDataToFile")>
        Public Property SaveDynamicDataToFile As Boolean
            Get
                ' The fallback True matches DefaultValue(True), so an unsaved setting is shown as
                ' the default.
                Return App_Globals.AppGlobal.GetSetting(VSDynamicConstants.SettingSaveDynamicDataFile, True)
            End Get
            Set(value As Boolean)
                App_Globals.AppGlobal.SaveSetting(VSDynamicConstants.SettingSaveDynamicDataFile, value)
            End Set
        End Property

    End Class

End Namespace
