Option Strict On
Imports System.ComponentModel
Imports Ventsim.GlobalizedPropertyGrid
Imports QualaTro

Namespace GlobalizedPropertyGrid
    ''' <summary>
    ''' Enabling Contaminant Simulation
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsSimContaminant
        Inherits GlobalizedObject

        ''' <summary>
        ''' DefaultValue only tells the property grid which value counts as default (shown unbolded
        ''' and restored by Reset). It does not initialise the property, so
        ''' DecayContaminantHalfLifeSec starts at 0 and DynamicContaminantThreshHold starts at 0,
        ''' not 1, until something assigns them.
        ''' </summary>
        <System.ComponentModel.Category("Contaminant"), Description("DecayContaminantHalfLifeSec"), System.ComponentModel.DefaultValue(0.0F)>
        Public Property DecayContaminantHalfLifeSec() As Single
        ''' <summary>
        ''' Like the other String properties here, DynamicDiffusion starts as Nothing rather than
        ''' "0". Until it is assigned, its value differs from the declared default.
        ''' </summary>
        <System.ComponentModel.Category("Contaminant"), Description("DynamicDiffusion"), System.ComponentModel.DefaultValue("0")>
        Public Property DynamicDiffusion() As String

        ''' <summary>
        ''' ContaminantAmount holds its number as text, and nothing in this class parses or
        ''' range-checks it.
        ''' </summary>
        <System.ComponentModel.Category("Contaminant"), Description("ContaminantAmount"), System.ComponentModel.DefaultValue("0")>
        Public Property ContaminantAmount() As String

        ''' <summary>
        ''' With no access modifier, ContaminantUnit is still Public, because VB class properties
        ''' default to Public.
        ''' </summary>
        <System.ComponentModel.Category("Contaminant"), Description("ContaminantUnit"), System.ComponentModel.DefaultValue("0")>
        Property ContaminantUnit() As String


        ''' <summary>
        ''' The F suffix makes the default a boxed Single, so it can equal this Single property's
        ''' value. A Double 1.0 would never compare equal to it.
        ''' </summary>
        <System.ComponentModel.Category("Contaminant"), Description("DynamicContaminantThreshHold"), System.ComponentModel.DefaultValue(1.0F)>
        Public Property DynamicContaminantThreshHold() As Single

        ''' <summary>
        ''' The attribute argument must be a constant, so the expression is folded to 3600 (1 × 60 ×
        ''' 60).
        ''' </summary>
        <System.ComponentModel.Category("Contaminant"), Description("DynamicDispersionTime"), System.ComponentModel.DefaultValue(1.0F * 60 * 60)>
        Public Property DynamicDispersionTime() As Single


        ''' <summary>
        ''' RESETME has no Category, so the grid files it under its default category. Nothing in
        ''' this class reacts when it is set to True.
        ''' </summary>
        <Description("RESETME"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Property RESETME() As Boolean
    End Class



    ''' <summary>
    ''' Mining cost settings follow the same pattern as the other two classes: plain auto-properties
    ''' with no logic. Each value is whatever the caller last assigned, and the attributes only
    ''' affect how the grid shows and resets them.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsSimMining
        Inherits GlobalizedObject


        ''' <summary>
        ''' The costs are held as text, and this class never parses or checks them.
        ''' </summary>
        <System.ComponentModel.Category("Mining"), Description("CostPerAreaHoriz"), System.ComponentModel.DefaultValue("130")>
        Public Property CostPerAreaHoriz() As String
        ''' <summary>
        ''' CostPerMetreHoriz starts as Nothing. "800" takes effect only when the grid resets the
        ''' property.
        ''' </summary>
        <System.ComponentModel.Category("Mining"), Description("CostPerMetreHoriz"), System.ComponentModel.DefaultValue("800")>
        Public Property CostPerMetreHoriz() As String
        ''' <summary>
        ''' The vertical costs default to "0", while the horizontal and shaft costs default to
        ''' nonzero amounts.
        ''' </summary>
        <System.ComponentModel.Category("Mining"), Description("CostPerAreaVert"), System.ComponentModel.DefaultValue("0")>
        Public Property CostPerAreaVert() As String
        <System.ComponentModel.Category("Mining"), Description("CostPerMetreVert"), System.ComponentModel.DefaultValue("0")>
        Public Property CostPerMetreVert() As String
        ''' <summary>
        ''' Shaft costs are paired like the horizontal ones: one per area and one per metre.
        ''' </summary>
        <System.ComponentModel.Category("Mining"), Description("CostPerAreaShaft"), System.ComponentModel.DefaultValue("250")>
        Public Property CostPerAreaShaft() As String
        <System.ComponentModel.Category("Mining"), Description("CostPerMetreShaft"), System.ComponentModel.DefaultValue("1600")>
        Public Property CostPerMetreShaft() As String

        ''' <summary>
        ''' RESETME and CALCULATOR have no Category, so they sit outside the "Mining" group in the
        ''' grid.
        ''' </summary>
        <Description("RESETME"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RESETME() As Boolean


        <Description("CALCULATOR"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property CALCULATOR() As Boolean

    End Class


    ''' <summary>
    ''' Enabling Dynamic Simulation
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsSimDynamic
        Inherits GlobalizedObject


        ''' <summary>
        ''' DynamicSimInterval is text, unlike the Integer settings below, so no numeric range is
        ''' enforced on it.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"), Description("DynamicSimInterval"), System.ComponentModel.DefaultValue("1")>
        Public Property DynamicSimInterval() As String


        ''' <summary>
        ''' The Integer literal 0 matches the property type, and an unassigned value is also 0, so
        ''' this property appears as default from the start.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"),
         Description("MaximumAirwayDivisions"), System.ComponentModel.DefaultValue(0)>
        Public Property MaximumAirwayDivisions() As Integer


        ''' <summary>
        ''' MaximumCalculationIncrement starts at 0, not 60, until it is assigned or reset in the
        ''' grid.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"),
         Description("MaximumCalculationIncrement"), System.ComponentModel.DefaultValue(60)>
        Public Property MaximumCalculationIncrement() As Integer


        ''' <summary>
        ''' FrequencyAirflowSimulation likewise starts at 0, not 10.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"),
         Description("FrequencyAirflowSimulation"), System.ComponentModel.DefaultValue(10)>
        Public Property FrequencyAirflowSimulation() As Integer

        ''' <summary>
        ''' TimeLimitDynamicText and TimeLimitDynamic are independent auto-properties. Assigning one
        ''' leaves the other unchanged.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"), Description("TimeLimitDynamic")>
        Friend Property TimeLimitDynamicText() As String
        ''' <summary>
        ''' TimeLimitDynamic shares its Description key with TimeLimitDynamicText. It has no
        ''' DefaultValue and starts at TimeSpan.Zero.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"), Description("TimeLimitDynamic")>
        Property TimeLimitDynamic() As TimeSpan

        ''' <summary>
        ''' DynamicPause is an Integer whose default, 0, is also its starting value.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"), Description("DynamicPause"), System.ComponentModel.DefaultValue(0)>
        Public Property DynamicPause() As Integer

        ''' <summary>
        ''' ApplyDiffusion is shown through YesNoTypeConverter rather than as True/False, and it
        ''' starts as False.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"), Description("ApplyDiffusion"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property ApplyDiffusion() As Boolean

        ''' <summary>
        ''' FrequencyDynamicLog starts at 0, not 1, until it is assigned.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"), Description("FrequencyDynamicLog"), System.ComponentModel.DefaultValue(1)>
        Public Property FrequencyDynamicLog() As Integer

        ''' <summary>
        ''' LogDataLimit starts at 0. The 50000 default applies only when the grid resets the
        ''' property.
        ''' </summary>
        <System.ComponentModel.Category("Dynamic"), Description("LogDataLimit"), System.ComponentModel.DefaultValue(50000)>
        Public Property LogDataLimit() As Integer

        ''' <summary>
        ''' SmoothGraphData and SmoothRecordData have no Category, so they appear outside the
        ''' "Dynamic" group.
        ''' </summary>
        <Description("SmoothGraphData"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property SmoothGraphData() As Boolean

        <Description("SmoothRecordData"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property SmoothRecordData() As Boolean

        ''' <summary>
        ''' With no DefaultValue attribute and no initialiser, SmoothingFactor starts at 0, and the
        ''' grid has no default to reset it to.
        ''' </summary>
        <Description("SmoothingFactor")>
        Public Property SmoothingFactor() As Integer

        ''' <summary>
        ''' Without a modifier, this RESETME is Public, matching the explicitly Public RESETME in
        ''' clsSimMining.
        ''' </summary>
        <Description("RESETME"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Property RESETME() As Boolean
    End Class
End Namespace
