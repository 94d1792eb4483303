' Holds the settings objects that a PropertyGrid edits: five classes, each deriving from
' GlobalizedObject and tagged with the same class-level converter, expose plain get/set properties
' with no logic of their own. The grid finds the properties by reflection and uses the
' System.ComponentModel attributes to group rows by Category, show the Description text, pick a
' converter for enums and Booleans, and compare against DefaultValue for bold display and Reset.
' DefaultValue never initializes anything, so every field starts at its type's zero value (0,
' False or Nothing) until calling code assigns it. clsDefaultSettings uses explicit backing
' fields, while the other four classes use auto-implemented properties.
Imports QualaTro

Namespace GlobalizedPropertyGrid

    ''' <summary>
    ''' Airway creation defaults. Every property here sits in the single AirwayDefaults category, so
    ''' the grid shows them as one group. Sizes, snaps, offsets and similar measurements are held as
    ''' text, so this class does no numeric checking on them.
    ''' </summary>
    <System.ComponentModel.TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsDefaultSettings : Inherits GlobalizedObject
#Region "Properties"
        ''' <summary>
        ''' Like every backing field in this class, it starts at 0 rather than at the DefaultValue
        ''' of its property, because the attribute only informs the grid and serialization.
        ''' </summary>
        Private mvarAirTypeDefault As Short
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(0S), System.ComponentModel.Description("AirTypeDefault")>
        Public Property AirTypeDefault As Short
            Get
                Return mvarAirTypeDefault
            End Get
            Set(ByVal value As Short)
                mvarAirTypeDefault = value
            End Set
        End Property
        Private mvarPrimaryDefaultLayer As Short
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(0S), System.ComponentModel.Description("PrimaryDefaultLayer")>
        Public Property PrimaryDefaultLayer As Short
            Get
                Return mvarPrimaryDefaultLayer
            End Get
            Set(ByVal value As Short)
                mvarPrimaryDefaultLayer = value
            End Set
        End Property
        Private mvarSecondaryDefaultLayer As Short
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(0S), System.ComponentModel.Description("SecondaryDefaultLayer")>
        Public Property SecondaryDefaultLayer As Short
            Get
                Return mvarSecondaryDefaultLayer
            End Get
            Set(ByVal value As Short)
                mvarSecondaryDefaultLayer = value
            End Set
        End Property
        ''' <summary>
        ''' The efficiencies and the recommendation factor are Single values whose DefaultValue of
        ''' 0.0F matches the field's initial zero, so a fresh instance shows these rows in normal
        ''' rather than bold text.
        ''' </summary>
        Private mvarFanFixTotalEfficiency As Single
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(0.0F), System.ComponentModel.Description("FanFixTotalEfficiency")>
        Public Property FanFixTotalEfficiency As Single
            Get
                Return mvarFanFixTotalEfficiency
            End Get
            Set(ByVal value As Single)
                mvarFanFixTotalEfficiency = value
            End Set
        End Property
        Private mvarFanMotorEfficiency As Single
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(0.0F), System.ComponentModel.Description("FanMotorEfficiency")>
        Public Property FanMotorEfficiency As Single
            Get
                Return mvarFanMotorEfficiency
            End Get
            Set(ByVal value As Single)
                mvarFanMotorEfficiency = value
            End Set
        End Property
        ''' <summary>
        ''' The TypeFanPressureEnforce value is stored in a Short. Each get therefore converts Short
        ''' to the enum and each set converts back, and a member value beyond the Short range would
        ''' overflow on set.
        ''' </summary>
        Private mvarEnforceFanPressureCurveMethod As Short

        ''' <summary>
        ''' GlobalEnumConverter replaces the default enum converter, so the grid's text and
        ''' drop-down list for this property come from it.
        ''' </summary>
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("EnforceFanPressureCurveMethod"), System.ComponentModel.TypeConverter(GetType(GlobalEnumConverter)), System.ComponentModel.Browsable(True)>
        Public Property EnforceFanPressureCurveMethod() As TypeFanPressureEnforce
            Get
                Return mvarEnforceFanPressureCurveMethod
            End Get
            Set(ByVal value As TypeFanPressureEnforce)
                mvarEnforceFanPressureCurveMethod = value
            End Set
        End Property
        Private mvarFanRecommendationFactor As Single
        <System.ComponentModel.DefaultValue(0.0F), System.ComponentModel.Description("FanRecommendationFactor"), System.ComponentModel.Category("AirwayDefaults")>
        Public Property FanRecommendationFactor As Single
            Get
                Return mvarFanRecommendationFactor
            End Get
            Set(ByVal value As Single)
                mvarFanRecommendationFactor = value
            End Set
        End Property
        Private mvarFrictionFactorType As Short
        ''' <summary>
        ''' Browsable(True) is already the default for public properties, so these explicit markers
        ''' leave the grid display unchanged, and removing them would not hide anything.
        ''' </summary>
        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(0S), System.ComponentModel.Description("FrictionFactorType")>
        Public Property FrictionFactorType As Short
            Get
                Return mvarFrictionFactorType
            End Get
            Set(ByVal value As Short)
                mvarFrictionFactorType = value
            End Set
        End Property
        ''' <summary>
        ''' The friction factor and roughness defaults are text with a DefaultValue of "0", while
        ''' the field starts as Nothing. The grid compares "0" with Nothing, finds them unequal, and
        ''' treats a fresh instance as changed from its default until a string is assigned.
        ''' </summary>
        Private mvarFrictionFactorDefault As String
        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("0"), System.ComponentModel.Description("FrictionFactorDefault")>
        Public Property FrictionFactorDefault As String
            Get
                Return mvarFrictionFactorDefault
            End Get
            Set(ByVal value As String)
                mvarFrictionFactorDefault = value
            End Set
        End Property
        Private mvarRoughnessDefault As String
        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("0"), System.ComponentModel.Description("RoughnessDefault")>
        Public Property RoughnessDefault As String
            Get
                Return mvarRoughnessDefault
            End Get
            Set(ByVal value As String)
                mvarRoughnessDefault = value
            End Set
        End Property
        Private mvarRoughnessType As Short
        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(0S), System.ComponentModel.Description("RoughnessType")>
        Public Property RoughnessType As Short
            Get
                Return mvarRoughnessType
            End Get
            Set(ByVal value As Short)
                mvarRoughnessType = value
            End Set
        End Property
        ''' <summary>
        ''' The shaft variants keep their own friction factor and roughness values, separate from
        ''' the pair above, so editing one pair leaves the other untouched.
        ''' </summary>
        Private mvarFrictionFactorDefaultShaft As String
        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("0"), System.ComponentModel.Description("FrictionFactorDefaultShaft")>
        Public Property FrictionFactorDefaultShaft As String
            Get
                Return mvarFrictionFactorDefaultShaft
            End Get
            Set(ByVal value As String)
                mvarFrictionFactorDefaultShaft = value
            End Set
        End Property
        Private mvarRoughnessDefaultShaft As String
        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("0"), System.ComponentModel.Description("RoughnessDefaultShaft")>
        Public Property RoughnessDefaultShaft As String
            Get
                Return mvarRoughnessDefaultShaft
            End Get
            Set(ByVal value As String)
                mvarRoughnessDefaultShaft = value
            End Set
        End Property
        ''' <summary>
        ''' Width, height and diameter default to "5", area to "25" and perimeter to "20". These
        ''' match a 5 by 5 rectangle (5 × 5 = 25 and 2 × (5 + 5) = 20), but nothing here keeps the
        ''' strings consistent when one of them is edited.
        ''' </summary>
        Private mvarSizeAirwayWidth As String
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("5"), System.ComponentModel.Description("SizeAirwayWidth")>
        Public Property SizeAirwayWidth As String
            Get
                Return mvarSizeAirwayWidth
            End Get
            Set(ByVal value As String)
                mvarSizeAirwayWidth = value
            End Set
        End Property
        Private mvarSizeAirwayHeight As String
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("5"), System.ComponentModel.Description("SizeAirwayHeight")>
        Public Property SizeAirwayHeight As String
            Get
                Return mvarSizeAirwayHeight
            End Get
            Set(ByVal value As String)
                mvarSizeAirwayHeight = value
            End Set
        End Property
        Private mvarSizeDiameter As String
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("5"), System.ComponentModel.Description("SizeDiameter")>
        Public Property SizeDiameter As String
            Get
                Return mvarSizeDiameter
            End Get
            Set(ByVal value As String)
                mvarSizeDiameter = value
            End Set
        End Property
        Private mvarSizeAirwayArea As String
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("25"), System.ComponentModel.Description("SizeAirwayArea")>
        Public Property SizeAirwayArea As String
            Get
                Return mvarSizeAirwayArea
            End Get
            Set(ByVal value As String)
                mvarSizeAirwayArea = value
            End Set
        End Property
        Private mvarSizeAirwayPerimeter As String
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("20"), System.ComponentModel.Description("SizeAirwayPerimeter")>
        Public Property SizeAirwayPerimeter As String
            Get
                Return mvarSizeAirwayPerimeter
            End Get
            Set(ByVal value As String)
                mvarSizeAirwayPerimeter = value
            End Set
        End Property
        ''' <summary>
        ''' Unlike the size settings, this limit is a Single with DefaultValue 500.0F, so the grid
        ''' parses input through the Single converter and rejects text that is not a number.
        ''' </summary>
        Private mvarMaximumAllowableFixedLength As Single
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue(500.0F), System.ComponentModel.Description("MaximumAllowableFixedLength")>
        Public Property MaximumAllowableFixedLength As Single
            Get
                Return mvarMaximumAllowableFixedLength
            End Get
            Set(ByVal value As Single)
                mvarMaximumAllowableFixedLength = value
            End Set
        End Property
        ''' <summary>
        ''' The airway shape uses the DRIVESHAPE enum from QualaTro, shown through
        ''' QualaTro.GlobalEnumConverter. The field holds the enum type directly, so no Short
        ''' conversion takes place as it does for the fan pressure setting.
        ''' </summary>
        Private mvarAirwayShape As QualaTro.DRIVESHAPE
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.TypeConverter(GetType(QualaTro.GlobalEnumConverter)), System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("AirwayShape")>
        Public Property AirwayShape As QualaTro.DRIVESHAPE
            Get
                Return mvarAirwayShape
            End Get
            Set(ByVal value As QualaTro.DRIVESHAPE)
                mvarAirwayShape = value
            End Set
        End Property

        Private mvarHVACAutoDuctOffset As String

        ''' <summary>
        ''' Whilst we transition from VentZero to Ventsim, we need to include this setting here also. However, we don;t want to blow away the users settings in VentZero
        ''' Therefore we load default only on first launch of Ventsim
        ''' </summary>
        ''' <returns></returns>
        <System.ComponentModel.Category("AirwayDefaults")>
        <System.ComponentModel.DefaultValue("0.5")>
        <System.ComponentModel.Description("RoomDuctOffset")>
        <System.ComponentModel.Browsable(True)>
        Public Property HVACAutoDuctOffset() As String
            Get
                Return mvarHVACAutoDuctOffset
            End Get
            Set
                mvarHVACAutoDuctOffset = Value
            End Set
        End Property

        ''' <summary>
        ''' The snap step defaults to "0.01", which agrees with the decimal places default of "2"
        ''' below, since 0.01 has two digits after the point.
        ''' </summary>
        Private mvarWallLengthSnap As String
        <System.ComponentModel.Category("AirwayDefaults")>
        <System.ComponentModel.DefaultValue("0.01")>
        <System.ComponentModel.Description("WallLengthSnap")>
        <System.ComponentModel.Browsable(True)>
        Public Property WallLengthSnap() As String
            Get
                Return mvarWallLengthSnap
            End Get
            Set
                mvarWallLengthSnap = Value
            End Set
        End Property

        ''' <summary>
        ''' The decimal places setting holds a count such as "2" as a string, so any code that uses
        ''' it must parse it first.
        ''' </summary>
        Private mvarWallLengthDecimalPlaces As String
        <System.ComponentModel.DefaultValue("2")>
        <System.ComponentModel.Description("WallLengthDecimalPlaces")>
        <System.ComponentModel.Category("AirwayDefaults")>
        <System.ComponentModel.Browsable(True)>
        Public Property WallLengthDecimalPlaces() As String
            Get
                Return mvarWallLengthDecimalPlaces
            End Get
            Set
                mvarWallLengthDecimalPlaces = Value
            End Set
        End Property


        ''' <summary>
        ''' Both inherit flags declare DefaultValue(True), but their fields start as False, so a new
        ''' instance shows them as changed from default until they are set. YesNoTypeConverter
        ''' replaces the Boolean converter for their display.
        ''' </summary>
        Private mvarInheritLayersConvertCentrelines As Boolean
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter)), System.ComponentModel.DefaultValue(True), System.ComponentModel.Description("InheritLayersConvertCentrelines")>
        Public Property InheritLayersConvertCentrelines As Boolean
            Get
                Return mvarInheritLayersConvertCentrelines
            End Get
            Set(ByVal value As Boolean)
                mvarInheritLayersConvertCentrelines = value
            End Set
        End Property

        Private mvarInheritStagesFromConvertCentrelines As Boolean
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter)), System.ComponentModel.DefaultValue(True), System.ComponentModel.Description("InheritStagesConvertCentrelines")>
        Public Property InheritStagesFromConvertCentrelines As Boolean
            Get
                Return mvarInheritStagesFromConvertCentrelines
            End Get
            Set(ByVal value As Boolean)
                mvarInheritStagesFromConvertCentrelines = value
            End Set
        End Property
        ''' <summary>
        ''' This percentage limit is kept as text with DefaultValue "5". As with the other string
        ''' settings, its unit and range are not checked in this class.
        ''' </summary>
        Private mvarMaxAllowableDensityVariationPercentage As String
        <System.ComponentModel.Category("AirwayDefaults"), System.ComponentModel.DefaultValue("5"), System.ComponentModel.Description("MaxAllowableDensityVariationPercentage")>
        Public Property MaxAllowableDensityVariationPercentage As String
            Get
                Return mvarMaxAllowableDensityVariationPercentage
            End Get
            Set(ByVal value As String)
                mvarMaxAllowableDensityVariationPercentage = value
            End Set
        End Property
#End Region
    End Class

    ''' <summary>
    ''' The dust settings use auto-implemented properties. DustDensity and DustSize carry no
    ''' DefaultValue, so the grid has no reference value to reset them to or to compare them with.
    ''' </summary>
    <System.ComponentModel.TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimDust : Inherits GlobalizedObject

        <System.ComponentModel.Category("Dust")>
        <System.ComponentModel.Description("DustDensity")>
        Public Property DustDensity() As String

        <System.ComponentModel.Category("Dust")>
        <System.ComponentModel.DefaultValue("0")>
        <System.ComponentModel.Description("DynamicDiffusion")>
        Public Property DynamicDiffusion() As String

        <System.ComponentModel.Description("DustSize")>
        <System.ComponentModel.Category("Dust")>
        Public Property DustSize() As String

    End Class

    ''' <summary>
    ''' The fire settings mix types. EquivalenceRatioShift and MaxMoistureReleaseRate are Single and
    ''' go through the grid's numeric converter, while the rest are text. Every auto property starts
    ''' at 0, Nothing or False, whatever its DefaultValue says.
    ''' </summary>
    <System.ComponentModel.TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsFire : Inherits GlobalizedObject

        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue(1.0F)>
        <System.ComponentModel.Description("EquivalenceRatioShift")>
        Public Property EquivalenceRatioShift As Single

        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue("1")>
        <System.ComponentModel.Description("ResidualHeat")>
        Public Property ResidualHeat() As String

        ''' <summary>
        ''' This setting defaults to "5000" as text, unlike the Single-typed properties in this
        ''' class, so the grid accepts any string for it.
        ''' </summary>
        <System.ComponentModel.Description("CriticalVelocityFireHRR")>
        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue("5000")>
        <System.ComponentModel.Browsable(True)>
        Public Property CriticalVelocityFireHRR() As String

        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue("1")>
        <System.ComponentModel.Description("rollBackSplit")>
        <System.ComponentModel.Browsable(True)>
        Public Property rollBackSplit() As String

        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue("1")>
        <System.ComponentModel.Description("fireCombustionEfficiency")>
        Public Property fireCombustionEfficiency() As String

        ''' <summary>
        ''' The O2 limits default to "0.15" for the upper and "0.05" for the lower. The class does
        ''' not enforce that the upper value stays above the lower one.
        ''' </summary>
        <System.ComponentModel.Description("LimitUpperO2")>
        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue("0.15")>
        Public Property LimitUpperO2() As String

        <System.ComponentModel.Description("LimitLowerO2")>
        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue("0.05")>
        Public Property LimitLowerO2() As String

        <System.ComponentModel.Description("SkinThickness")>
        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue("0.1")>
        Public Property SkinThickness() As String

        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.DefaultValue("60")>
        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.Description("AbsorbtivityAge")>
        Public Property AbsorbtivityAge() As String

        <System.ComponentModel.Browsable(True)>
        <System.ComponentModel.DefaultValue(0.1F)>
        <System.ComponentModel.Category("Fire")>
        <System.ComponentModel.Description("MaxMoistureReleaseRate")>
        Public Property MaxMoistureReleaseRate As Single

        ''' <summary>
        ''' RESETME has a Description but no Category, so the grid places it in its fallback Misc
        ''' group rather than under Fire.
        ''' </summary>
        <System.ComponentModel.Description("RESETME")>
        <System.ComponentModel.DefaultValue(False)>
        <System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RESETME() As Boolean

    End Class

    ''' <summary>
    ''' Icon display switches, each a Boolean shown through YesNoTypeConverter. IconTransparency
    ''' declares DefaultValue True while its auto property starts as False.
    ''' </summary>
    <System.ComponentModel.TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsIconSettings : Inherits GlobalizedObject

        <System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter))>
        <System.ComponentModel.Description("IconTransparency")>
        <System.ComponentModel.Category("Icons")>
        <System.ComponentModel.DefaultValue(True)>
        Public Property IconTransparency() As Boolean

        <System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter))>
        <System.ComponentModel.Description("HideExcludedIcon")>
        <System.ComponentModel.Category("Icons")>
        <System.ComponentModel.DefaultValue(False)>
        Public Property HideExcludedIcon() As Boolean

        <System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter))>
        <System.ComponentModel.Description("FreezeIconAnimation")>
        <System.ComponentModel.Category("Icons")>
        <System.ComponentModel.DefaultValue(False)>
        Public Property FreezeIconAnimation() As Boolean

        Sub ResetCommonVariables()

        End Sub

    End Class

    ''' <summary>
    ''' Connection details for licensing, all held as plain strings in the License category.
    ''' </summary>
    <System.ComponentModel.TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsLicenseSettings : Inherits GlobalizedObject

        <System.ComponentModel.Category("License")>
        <System.ComponentModel.DefaultValue("")>
        <System.ComponentModel.Description("ProxyName")>
        Public Property ProxyName() As String

        ''' <summary>
        ''' The port is text, so a port number entered here is not parsed or range-checked by this
        ''' class.
        ''' </summary>
        <System.ComponentModel.Category("License")>
        <System.ComponentModel.DefaultValue("")>
        <System.ComponentModel.Description("ProxyPort")>
        Public Property ProxyPort() As String

        <System.ComponentModel.Category("License")>
        <System.ComponentModel.DefaultValue("")>
        <System.ComponentModel.Description("UserAgent")>
        Public Property UserAgent() As String

    End Class

End Namespace
