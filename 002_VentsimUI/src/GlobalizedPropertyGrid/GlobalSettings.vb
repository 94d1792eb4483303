' Exposes groups of display and cost settings as objects that a property grid can edit. Each
' property maps onto one key in the shared tApp.vSetting store, so an edit in the grid goes
' straight to that store and any other reader of the key sees it. Getters mostly read through
' CStg, and setters write tApp.vSetting under the same key. The size and text groups each carry a
' RESETME entry, and setting it from the grid runs that group's ResetCommonVariables. That method
' writes values looked up through tApp.GetTypeDefaultValue back through the setters. The
' DefaultValue attributes only decide how the grid marks and resets a single entry; they are not
' the values that ResetCommonVariables restores.
Imports System.ComponentModel
Imports Ventsim.QualaTro.AppSettings
Imports VentsimUI.GlobalizedPropertyGrid

Namespace GlobalizedPropertyGrid
''' <summary>
''' Size and scale settings shown under the "Size" category. The class declares no fields of its
''' own, so two instances read and write the same stored values.
''' </summary>
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSizeSettings
    Inherits GlobalizedObject
    ''' <summary>
    ''' Each property here follows one pattern: the getter converts the value under its key to the
    ''' declared type, and the setter stores the new value under the same key. The key string in
    ''' both accessors must stay identical, or edits will not be read back.
    ''' </summary>
    <Category("Size")>
    <DefaultValue(1.0F)>
    <Description("ScaleAirway")>
    Public Property ScaleAirway As [Single]
        Get
            Return CStg("ScaleAirway")
        End Get
        Set(value As [Single])
            tApp.vSetting("ScaleAirway") = value
        End Set
    End Property
    ''' <summary>
    ''' DefaultValue literals carry the F suffix so they are Single, like the property. The grid
    ''' compares them with Equals, and a Double 10.0 would never equal a Single 10.0, so the entry
    ''' would always look changed.
    ''' </summary>
    <Category("Size")>
    <DefaultValue(10.0F)>
    <Description("ConvertContourTolerance")>
    Public Property ConvertContourTolerance As [Single]
        Get
            Return CStg("ConvertContourTolerance")
        End Get
        Set(value As [Single])
            tApp.vSetting("ConvertContourTolerance") = value
        End Set
    End Property


    ''' <summary>
    ''' Reads tApp.vSetting directly instead of through CStg, so the conversion to Single works on
    ''' the raw stored value.
    ''' </summary>
    <Category("Size")>
    <DefaultValue(12.0F)>
    <Description("SizeDataText")>
    Public Property SizeDataText As [Single]
        Get
            Return tApp.vSetting("SizeDataText")
        End Get
        Set(value As [Single])
            tApp.vSetting("SizeDataText") = value
        End Set
    End Property
    <Category("Size")>
    <DefaultValue(12.0F)>
    <Description("SizeNodeText")>
    Public Property SizeNodeText As [Single]
        Get
            Return CStg("SizeNodeText")
        End Get
        Set(value As [Single])
            tApp.vSetting("SizeNodeText") = value
        End Set
    End Property
    <Category("Size")>
    <DefaultValue(12.0F)>
    <Description("CursorScaleSize")>
    Public Property CursorScaleSize As [Single]
        Get
            Return CStg("CursorScaleSize")
        End Get
        Set(value As [Single])
            tApp.vSetting("CursorScaleSize") = value
        End Set
    End Property
    ''' <summary>
    ''' Has no Category, Description or DefaultValue, so the grid lists it under Misc with no
    ''' description. ResetCommonVariables does not touch it.
    ''' </summary>
    Public Property viewScale As [Single]
        Get
            Return CStg("viewScale")
        End Get
        Set(value As [Single])
            tApp.vSetting("viewScale") = value
        End Set
    End Property

    <Category("Size")>
    <DefaultValue(12.0F)>
    <Description("SizeAirwayText")>
    Public Property SizeAirwayText As [Single]
        Get
            Return CStg("SizeAirwayText")
        End Get
        Set(value As [Single])
            tApp.vSetting("SizeAirwayText") = value
        End Set
    End Property
    <Category("Size")>
    <DefaultValue(12.0F)>
    <Description("SizeGridSectionText")>
    Public Property SizeGridSectionText As [Single]
        Get
            Return CStg("SizeGridSectionText")
        End Get
        Set(value As [Single])
            tApp.vSetting("SizeGridSectionText") = value
        End Set
    End Property
    <Category("Size")>
    <DefaultValue(10.0F)>
    <Description("SizeNodes")>
    Public Property SizeNodes As [Single]
        Get
            Return CStg("SizeNodes")
        End Get
        Set(value As [Single])
            tApp.vSetting("SizeNodes") = value
        End Set
    End Property
    ''' <summary>
    ''' The only Integer in this group. CInt rounds a fractional stored value half to even, so
    ''' 4000.5 reads back as 4000 and 4001.5 reads back as 4002.
    ''' </summary>
    <Category("Size")>
    <DefaultValue(4000)>
    <Description("MaximumNodes")>
    Public Property MaximumNodes As Integer
        Get
            Return CInt(CStg("MaximumNodes"))
        End Get
        Set(value As Integer)
            tApp.vSetting("MaximumNodes") = value
        End Set
    End Property
    <Category("Size")>
    <DefaultValue(10.0F)>
    <Description("SizeIcons")>
    Public Property SizeIcons As [Single]
        Get
            Return CStg("SizeIcons")
        End Get
        Set(value As [Single])
            tApp.vSetting("SizeIcons") = value
        End Set
    End Property
    ''' <summary>
    ''' Stored under CMaximumSizeIcons rather than the property name. The reset method looks up the
    ''' same key, so both paths use one entry.
    ''' </summary>
    <Category("Size")>
    <DefaultValue(20.0F)>
    <Description("MaximumSizeIcons")>
    Public Property MaximumSizeIcons As [Single]
        Get
            Return CStg("CMaximumSizeIcons")
        End Get
        Set(value As [Single])
            tApp.vSetting("CMaximumSizeIcons") = value
        End Set
    End Property
    <Category("Size")>
    <DefaultValue(10.0F)>
    <Description("SizeArrows")>
    Public Property SizeArrows As [Single]
        Get
            Return CStg("SizeArrows")
        End Get
        Set(value As [Single])
            tApp.vSetting("SizeArrows") = value
        End Set
    End Property
    <Category("Size")>
    <DefaultValue(1.0F)>
    <Description("BoxedTextSizeFactor")>
    Public Property BoxedTextSizeFactor As [Single]
        Get
            Return CStg("BoxedTextSizeFactor")
        End Get
        Set(value As [Single])
            tApp.vSetting("BoxedTextSizeFactor") = value
        End Set
    End Property
    ''' <summary>
    ''' Acts as a command, not a value: the getter always returns True, and any assignment, True or
    ''' False, restores the size settings listed in ResetCommonVariables. Because True differs from
    ''' the declared default False, the grid shows the entry as modified. With no Category, it
    ''' appears under Misc.
    ''' </summary>
    <DefaultValue(False)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("RESETME")>
    Public Property RESETME As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
            ResetCommonVariables()
        End Set
    End Property

    ''' <summary>
    ''' Assigns through the public setters rather than writing tApp.vSetting directly, so each
    ''' default lands under the same key its getter reads. Order does not matter here, because each
    ''' setter writes only its own key. Each looked-up value is implicitly converted to the
    ''' property's type, so MaximumNodes goes through the same rounding as CInt.
    ''' </summary>
    Public Sub ResetCommonVariables()

        ScaleAirway = tApp.GetTypeDefaultValue("ScaleAirway")
        SizeDataText = tApp.GetTypeDefaultValue("SizeDataText")
        SizeNodeText = tApp.GetTypeDefaultValue("SizeNodeText")
        CursorScaleSize = tApp.GetTypeDefaultValue("CursorScaleSize")
        SizeAirwayText = tApp.GetTypeDefaultValue("SizeAirwayText")
        SizeGridSectionText = tApp.GetTypeDefaultValue("SizeGridSectionText")
        SizeNodes = tApp.GetTypeDefaultValue("SizeNodes")
        MaximumNodes = tApp.GetTypeDefaultValue("MaximumNodes")
        SizeIcons = tApp.GetTypeDefaultValue("SizeIcons")
        MaximumSizeIcons = tApp.GetTypeDefaultValue("CMaximumSizeIcons")
        SizeArrows = tApp.GetTypeDefaultValue("SizeArrows")
        BoxedTextSizeFactor = tApp.GetTypeDefaultValue("BoxedTextSizeFactor")
        ConvertContourTolerance = tApp.GetTypeDefaultValue("ConvertContourTolerance")

    End Sub


End Class
''' <summary>
''' Text display flags and font options shown under the "Text" category. Apart from
''' TextAirwayPositionScale, every value lives in tApp.vSetting.
''' </summary>
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsTextSettings
    Inherits GlobalizedObject
    ''' <summary>
    ''' The getter relies on implicit VB conversion to Boolean. A stored string "True" gives True,
    ''' and so does any nonzero number.
    ''' </summary>
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("IconResistanceText")>
    Public Property IconResistanceText As Boolean
        Get
            Return CStg("IconResistanceText")
        End Get
        Set(value As Boolean)
            tApp.vSetting("IconResistanceText") = value
        End Set
    End Property
    ''' <summary>
    ''' The property name and storage key differ: the value is stored under
    ''' CShowHeatTextWithAirwayText. The getter reads tApp.vSetting directly rather than through
    ''' CStg.
    ''' </summary>
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("ShowHeatTextWithAirwayText")>
    Public Property ShowHeatTextWithAirwayText As Boolean
        Get
            Return tApp.vSetting("CShowHeatTextWithAirwayText")
        End Get
        Set(value As Boolean)
            tApp.vSetting("CShowHeatTextWithAirwayText") = value
        End Set
    End Property
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("ShowRefugeBayNameWithAirwayText")>
    Public Property ShowRefugeBayNameWithAirwayText As Boolean
        Get
            Return CStg("CShowRefugeBayNameWithAirwayText")
        End Get
        Set(value As Boolean)
            tApp.vSetting("CShowRefugeBayNameWithAirwayText") = value
        End Set
    End Property
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("IconFanText")>
    Public Property IconFanText As Boolean
        Get
            Return CStg("IconFanText")
        End Get
        Set(value As Boolean)
            tApp.vSetting("IconFanText") = value
        End Set
    End Property


    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("TextScaleRelative")>
    Public Property TextScaleRelative As Boolean
        Get
            Return CStg("TextScaleRelative")
        End Get
        Set(value As Boolean)
            tApp.vSetting("TextScaleRelative") = value
        End Set
    End Property
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("TextAirwayPosition")>
    Public Property TextAirwayPosition As Boolean
        Get
            Return CStg("TextAirwayPosition")
        End Get
        Set(value As Boolean)
            tApp.vSetting("TextAirwayPosition") = value
        End Set
    End Property
    ''' <summary>
    ''' An auto-implemented property: its value lives only in this instance and is never written to
    ''' tApp.vSetting. It starts at 0, not the attribute's 60, and is lost with the object.
    ''' </summary>
    <Category("Text")>
    <DefaultValue(60)>
    <Description("TextAirwayPositionScale")>
    Public Property TextAirwayPositionScale As Integer

    ''' <summary>
    ''' Delegates to the reset on CommonModule.ApplicationSettings rather than to this instance's
    ''' own ResetCommonVariables, so it acts on whatever object that member holds.
    ''' </summary>
    Private Sub ResetApplicationSettings()

        CommonModule.ApplicationSettings.ResetCommonVariables()

    End Sub
    ''' <summary>
    ''' Stored under CTextInFront and read straight from tApp.vSetting. The grid compares the value
    ''' against the Single 5.0F to decide whether it shows as changed.
    ''' </summary>
    <Category("Text")>
    <DefaultValue(5.0F)>
    <Description("TextInFront")>
    Public Property TextInFront As [Single]
        Get
            Return tApp.vSetting("CTextInFront")
        End Get
        Set(value As [Single])
            tApp.vSetting("CTextInFront") = value
        End Set
    End Property
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("TextTransparent")>
    Public Property TextTransparent As Boolean
        Get
            Return CStg("CTextTransparent")
        End Get
        Set(value As Boolean)
            tApp.vSetting("CTextTransparent") = value
        End Set
    End Property
    <Category("Text")>
    <DefaultValue("")>
    <TypeConverter(GetType(FontListConverter))>
    <Description("FontText")>
    Public Property FontText As String
        Get
            Return CStg("FontText")
        End Get
        Set(value As String)
            tApp.vSetting("FontText") = value
        End Set
    End Property
    ''' <summary>
    ''' CInt turns a stored value such as "24" or 24.0 into 24. A fractional value rounds half to
    ''' even, so 24.5 becomes 24.
    ''' </summary>
    <Category("Text")>
    <DefaultValue(24)>
    <Description("FontResolution")>
    Public Property FontResolution As Integer
        Get
            Return CInt(CStg("FontResolution"))
        End Get
        Set(value As Integer)
            tApp.vSetting("FontResolution") = value
        End Set
    End Property
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("FontBorder")>
    Public Property FontBorder As Boolean
        Get
            Return CStg("FontBorder")
        End Get
        Set(value As Boolean)
            tApp.vSetting("FontBorder") = value
        End Set
    End Property
    ''' <summary>
    ''' Has no Category, so the grid lists it under Misc. It is not among the values
    ''' ResetCommonVariables restores, so RESETME leaves it as it is.
    ''' </summary>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <DefaultValue(False)>
    <Description("LabelTextToFront")>
    Public Property LabelTextToFront As Boolean
        Get
            Return CStg("LabelTextToFront")
        End Get
        Set(value As Boolean)
            tApp.vSetting("LabelTextToFront") = value
        End Set
    End Property
    ''' <summary>
    ''' Same command pattern as the size group: reading always gives True, and any assignment runs
    ''' this class's ResetCommonVariables.
    ''' </summary>
    <DefaultValue(False)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("RESETME")>
    Public Property RESETME As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
            ResetCommonVariables()
        End Set
    End Property

    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("ShowDrawingAirwayAngle")>
    Public Property ShowDrawingAirwayAngle As Boolean
        Get
            Return CStg("CShowDrawingAirwayAngle")
        End Get
        Set(value As Boolean)
            tApp.vSetting("CShowDrawingAirwayAngle") = value
        End Set
    End Property
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("ShowDrawingAirwayLength")>
    Public Property ShowDrawingAirwayLength As Boolean
        Get
            Return CStg("CShowDrawingAirwayLength")
        End Get
        Set(value As Boolean)
            tApp.vSetting("CShowDrawingAirwayLength") = value
        End Set
    End Property
    <Category("Text")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("FanPowerText")>
    Public Property FanPowerText As Boolean
        Get
            Return CStg("FanPowerText")
        End Get
        Set(value As Boolean)
            tApp.vSetting("FanPowerText") = value
        End Set
    End Property

    ''' <summary>
    ''' Writes each looked-up default through its property setter. TextAirwayPositionScale is
    ''' assigned twice, and the value looked up under CTextAirwayPositionScale is assigned later, so
    ''' that one remains. Since that property is auto-implemented, the result changes only this
    ''' instance, while every other assignment reaches tApp.vSetting.
    ''' </summary>
    Public Sub ResetCommonVariables()

        TextAirwayPositionScale = tApp.GetTypeDefaultValue("TextAirwayPositionScale")
        FanPowerText = tApp.GetTypeDefaultValue("CFanPowerText")
        IconResistanceText = tApp.GetTypeDefaultValue("CIconResistanceText")
        ShowHeatTextWithAirwayText = tApp.GetTypeDefaultValue("CShowHeatTextWithAirwayText")
        ShowRefugeBayNameWithAirwayText = tApp.GetTypeDefaultValue("CShowRefugeBayNameWithAirwayText")
        IconFanText = tApp.GetTypeDefaultValue("CIconFanText")
        TextScaleRelative = tApp.GetTypeDefaultValue("CTextScaleRelative")
        TextAirwayPosition = tApp.GetTypeDefaultValue("CTextAirwayPosition")
        TextAirwayPositionScale = tApp.GetTypeDefaultValue("CTextAirwayPositionScale")
        TextInFront = tApp.GetTypeDefaultValue("CTextInFront")
        TextTransparent = tApp.GetTypeDefaultValue("CTextTransparent")
        FontText = tApp.GetTypeDefaultValue("CFontText")
        FontResolution = tApp.GetTypeDefaultValue("CFontResolution")
        FontBorder = tApp.GetTypeDefaultValue("CFontBorder")
        ShowDrawingAirwayAngle = tApp.GetTypeDefaultValue("CShowDrawingAirwayAngle")
        ShowDrawingAirwayLength = tApp.GetTypeDefaultValue("CShowDrawingAirwayLength")

    End Sub


End Class

''' <summary>
''' Cost, life and energy inputs shown under "Power". This class has no RESETME entry and no reset
''' method, so its values change only through direct edits.
''' </summary>
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimPower
    Inherits GlobalizedObject

    ''' <summary>
    ''' Several cost figures are typed String. The grid passes any text to the setter unchanged.
    ''' Because DefaultValue is also a string, "0.0" shows as changed even though it is numerically
    ''' equal to "0".
    ''' </summary>
    <Description("CostFanPower")>
    <Category("Power")>
    <DefaultValue("0")>
    Public Property CostFanPower As String
        Get
            Return CStg("CostFanPower")
        End Get
        Set(value As String)
            tApp.vSetting("CostFanPower") = value
        End Set
    End Property

    ''' <summary>
    ''' NPVRate and the two life values are Single. The grid's standard numeric converter rejects
    ''' text that is not a number before the setter runs.
    ''' </summary>
    <Description("NPVRate")>
    <Category("Power")>
    <DefaultValue(0.0F)>
    Public Property NPVRate As [Single]
        Get
            Return CStg("NPVRate")
        End Get
        Set(value As [Single])
            tApp.vSetting("NPVRate") = value
        End Set
    End Property
    <Description("MineLife")>
    <Category("Power")>
    <Browsable(True)>
    <DefaultValue(0.0F)>
    Public Property MineLife As [Single]
        Get
            Return CStg("MineLife")
        End Get
        Set(value As [Single])
            tApp.vSetting("MineLife") = value
        End Set
    End Property
    <Category("Power")>
    <Browsable(True)>
    <DefaultValue(0.0F)>
    <Description("LifeOfSystem")>
    Public Property LifeOfSystem As [Single]
        Get
            Return CStg("LifeOfSystem")
        End Get
        Set(value As [Single])
            tApp.vSetting("LifeOfSystem") = value
        End Set
    End Property
    ''' <summary>
    ''' Another String-typed figure, so the value is compared and stored as text: "0.10" counts as
    ''' changed from the "0.1" default.
    ''' </summary>
    <Description("MinePowerCost")>
    <Category("Power")>
    <DefaultValue("0.1")>
    Public Property MinePowerCost As String
        Get
            Return CStg("MinePowerCost")
        End Get
        Set(value As String)
            tApp.vSetting("MinePowerCost") = value
        End Set
    End Property
    <Description("ElectricalPowerCarbonIntensity")>
    <Category("Power")>
    <DefaultValue("531")>
    Public Property ElectricalPowerCarbonIntensity As String
        Get
            Return CStg("ElectricalPowerCarbonIntensity")
        End Get
        Set(value As String)
            tApp.vSetting("ElectricalPowerCarbonIntensity") = value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores whatever text it receives, and nothing here keeps the efficiency within
    ''' any range.
    ''' </summary>
    <Category("Power")>
    <DefaultValue("0.8")>
    <Description("BatteryChargingEfficiency")>
    Public Property BatteryChargingEfficiency As String
        Get
            Return CStg("BatteryChargingEfficiency")
        End Get
        Set(value As String)
            tApp.vSetting("BatteryChargingEfficiency") = value
        End Set
    End Property

End Class
End Namespace
