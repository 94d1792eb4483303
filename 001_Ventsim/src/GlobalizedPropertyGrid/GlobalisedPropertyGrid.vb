' Declares six settings objects that a PropertyGrid can show and edit: icons, license proxy, dust,
' fire, airway defaults and model coordinates. Each class inherits GlobalizedObject and carries
' the same ConnectStringPropertiesConverter at class level, so the grid handles every settings
' object through one converter. Each grid row comes from a public property tagged with Description
' and DefaultValue, and all but one also carry a Category; the grid groups rows by that category
' and compares each value with its attribute default. Data moves only through the accessors the
' grid calls when it reads a value or commits an edit. AirwayShape is the only accessor that
' reaches state outside its own class.
Imports System.ComponentModel
Imports QualaTro

Namespace GlobalizedPropertyGrid

    ''' <summary>
    ''' Icon display settings under the Icons category; it mixes a Boolean, a String and a Single
    ''' property, so the grid picks a different editor for each row.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> Public Class clsIconSettings
        Inherits GlobalizedObject

        ''' <summary>
        ''' This is a method, not a property, so the grid lists no row for it and callers must
        ''' invoke it themselves.
        ''' </summary>
        Public Sub ResetCommonVariables()
        End Sub


        ''' <summary>
        ''' The TypeConverter attribute on the property replaces the standard Boolean converter with
        ''' YesNoTypeConverter for how the grid shows and parses this value.
        ''' </summary>
        <Category("Icons")> <Description("IconTransparency")>
        <[DefaultValue](True)> <TypeConverter(GetType(YesNoTypeConverter))> Public Property IconTransparency() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)
            End Set
        End Property


        ''' <summary>
        ''' Typed String with a text default of "0", so the grid accepts any typed text here rather
        ''' than only numbers.
        ''' </summary>
        <Category("Icons")> <Description("CustomResistanceDisplayThreshhold")>
        <[DefaultValue]("0")> Public Property CustomResistanceDisplayThreshhold() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' The 0.0F literal makes the attribute default a Single, the same type as the property, so
        ''' the grid compares values of equal type.
        ''' </summary>
        <Category("Icons")> <Description("CustomResistanceValue")>
        <[DefaultValue](0.0F)> Public Property CustomResistanceValue() As Single
            Get
                Return 0
            End Get
            Set(value As Single)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Proxy and user-agent text for the License category; all three properties default to the
    ''' empty string, so a blank entry counts as the default value.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> Public Class clsLicenseSettings
        Inherits GlobalizedObject

        <Category("License")> <Description("ProxyName")>
        <[DefaultValue]("")> Public Property ProxyName() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' The port is held as text, so the grid's string editor does not reject non-numeric input
        ''' for it.
        ''' </summary>
        <Category("License")> <Description("ProxyPort")>
        <[DefaultValue]("")> Public Property ProxyPort() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("License")> <Description("UserAgent")>
        <[DefaultValue]("")> Public Property UserAgent() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Dust settings under the Dust category; every property here is typed String and is edited as
    ''' free text.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> Public Class clsSimDust
        Inherits GlobalizedObject

        <Category("Dust")> <Description("DustDensity")>
        <[DefaultValue](False)> Public Property DustDensity() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' Default text "0"; a value typed as "0.0" is a different string and is not equal to this
        ''' default.
        ''' </summary>
        <Category("Dust")> <Description("DynamicDiffusion")>
        <[DefaultValue]("0")> Public Property DynamicDiffusion() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("Dust")> <Description("DustSize")>
        <[DefaultValue](False)> Public Property DustSize() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Fire settings that mix Single and String properties under the Fire category, plus one
    ''' uncategorised Boolean at the end.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> Public Class clsFire

        Inherits GlobalizedObject

        ''' <summary>
        ''' The 1.0F literal gives a Single default that matches the property type.
        ''' </summary>
        <Category("Fire")> <Description("EquivalenceRatioShift")>
        <[DefaultValue](1.0F)> Public Property EquivalenceRatioShift() As Single
            Get
                Return 0
            End Get
            Set(value As Single)
            End Set
        End Property

        <Category("Fire")> <Description("ResidualHeat")>
        <[DefaultValue]("1")> Public Property ResidualHeat() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("Fire")> <Description("rollBackSplit")>
        <[DefaultValue]("1")> Public Property rollBackSplit() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("Fire")> <Description("fireCombustionEfficiency")>
        <[DefaultValue]("1")> Public Property fireCombustionEfficiency() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' The upper oxygen limit defaults to "0.15" and the lower limit below defaults to "0.05",
        ''' so with default values the upper bound starts above the lower one.
        ''' </summary>
        <Category("Fire")> <Description("LimitUpperO2")>
        <[DefaultValue]("0.15")> Public Property LimitUpperO2() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("Fire")> <Description("LimitLowerO2")>
        <[DefaultValue]("0.05")> Public Property LimitLowerO2() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property


        ''' <summary>
        ''' Text default "0.1"; this string default differs from MaxMoistureReleaseRate, which holds
        ''' the same number as a Single.
        ''' </summary>
        <Category("Fire")> <Description("SkinThickness")>
        <[DefaultValue]("0.1")> Public Property SkinThickness() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("Fire")> <Description("AbsorbtivityAge")>
        <[DefaultValue]("60")> Public Property AbsorbtivityAge() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' CSng(0.1) is a constant expression, so it is allowed inside an attribute and yields a
        ''' Single default that matches the property; a bare 0.1 literal would be a Double.
        ''' </summary>
        <Category("Fire")> <Description("MaxMoistureReleaseRate")>
        <[DefaultValue](CSng(0.1))> Public Property MaxMoistureReleaseRate() As Single
            Get
                Return 0
            End Get
            Set(value As Single)
            End Set
        End Property

        ''' <summary>
        ''' No Category attribute is given, so the grid shows this row in its default Misc group
        ''' rather than under Fire, with YesNoTypeConverter handling display.
        ''' </summary>
        <TypeConverter(GetType(YesNoTypeConverter))> <Description("RESETME")>
        <[DefaultValue](False)> Public Property RESETME() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Airway defaults, all under the AirwayDefaults category; Short, Single and String properties
    ''' sit side by side, and AirwayShape links the grid to the model.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> Public Class clsDefaultSettings

        Inherits GlobalizedObject

        ''' <summary>
        ''' 0S is a Short literal, matching the Short type of this property and of the two layer
        ''' properties that follow.
        ''' </summary>
        <Category("AirwayDefaults")> <Description("AirTypeDefault")>
        <[DefaultValue](0S)> Public Property AirTypeDefault() As Short
            Get
                Return 0
            End Get
            Set(value As Short)
            End Set
        End Property

        <Category("AirwayDefaults")> <Description("PrimaryDefaultLayer")>
        <[DefaultValue](0S)> Public Property PrimaryDefaultLayer() As Short
            Get
                Return 0
            End Get
            Set(value As Short)
            End Set
        End Property

        <Category("AirwayDefaults")> <Description("SecondaryDefaultLayer")>
        <[DefaultValue](0S)> Public Property SecondaryDefaultLayer() As Short
            Get
                Return 0
            End Get
            Set(value As Short)
            End Set
        End Property


        ''' <summary>
        ''' The three fan factors are Single values, each with a 0.0F default of the same type.
        ''' </summary>
        <Category("AirwayDefaults")> <Description("FanFixTotalEfficiency")>
        <[DefaultValue](0.0F)> Public Property FanFixTotalEfficiency() As Single
            Get
                Return 0
            End Get
            Set(value As Single)
            End Set
        End Property

        <Category("AirwayDefaults")> <Description("FanMotorEfficiency")>
        <[DefaultValue](0.0F)> Public Property FanMotorEfficiency() As Single
            Get
                Return 0
            End Get
            Set(value As Single)
            End Set
        End Property

        <Category("AirwayDefaults")> <Description("FanRecommendationFactor")>
        <[DefaultValue](0.0F)> Public Property FanRecommendationFactor() As Single
            Get
                Return 0
            End Get
            Set(value As Single)
            End Set
        End Property

        ''' <summary>
        ''' A Short with default 0S, unlike FrictionFactorDefault below, which holds its value as
        ''' text.
        ''' </summary>
        <Category("AirwayDefaults")> <Description("FrictionFactorType")>
        <[DefaultValue](0S)> Public Property FrictionFactorType() As Short
            Get
                Return 0
            End Get
            Set(value As Short)
            End Set
        End Property


        <Category("AirwayDefaults")> <Description("FrictionFactorDefault")>
        <[DefaultValue]("0")> Public Property FrictionFactorDefault() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("AirwayDefaults")> <Description("FrictionFactorDefaultShaft")>
        <[DefaultValue]("0")> Public Property FrictionFactorDefaultShaft() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' Width and height both default to "5"; with them, the area default "25" equals 5 × 5 and
        ''' the perimeter default "20" equals 2 × (5 + 5), so all four defaults describe one 5 by 5
        ''' section.
        ''' </summary>
        <Category("AirwayDefaults")> <Description("SizeAirwayWidth")>
        <[DefaultValue]("5")> Public Property SizeAirwayWidth() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("AirwayDefaults")> <Description("SizeAirwayHeight")>
        <[DefaultValue]("5")> Public Property SizeAirwayHeight() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' Diameter also defaults to "5", the same figure as the width and height.
        ''' </summary>
        <Category("AirwayDefaults")> <Description("SizeDiameter")>
        <[DefaultValue]("5")> Public Property SizeDiameter() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("AirwayDefaults")> <Description("SizeAirwayArea")>
        <[DefaultValue]("25")> Public Property SizeAirwayArea() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property

        <Category("AirwayDefaults")> <Description("SizeAirwayPerimeter")>
        <[DefaultValue]("20")> Public Property SizeAirwayPerimeter() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property


        ''' <summary>
        ''' Reading returns ThisModel.BoreType_Default and an edit in the grid writes straight back
        ''' to it, so this object keeps no copy, and the new shape is seen at once by any other code
        ''' reading that field. As a DRIVESHAPE enum it gets a drop-down list of choices in the
        ''' grid.
        ''' </summary>
        <Category("AirwayDefaults")> <Description("AirwayShape")>
        <[DefaultValue](0)> Public Property AirwayShape() As DRIVESHAPE
            Get
                Return ThisModel.BoreType_Default
            End Get
            Set(value As DRIVESHAPE)
                ThisModel.BoreType_Default = value
            End Set
        End Property
    End Class

    '''<summary>
    ''' Object for exposing Coordinate Settings Variables
    '''</summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> Public Class clsCoordinates
        Inherits GlobalizedObject

        ''' <summary>
        ''' _CoordCenter and _ModelSize are functions, not properties, so the grid shows no row for
        ''' either; code that needs a vectordbl3 for the centre or size calls them directly.
        ''' </summary>
        Public Function _CoordCenter() As vectordbl3

        End Function

        Public Function _ModelSize() As vectordbl3

        End Function


        ''' <summary>
        ''' Placed under Graphics while the other properties in this class use ModelCoordinates, so
        ''' the grid shows it in its own group.
        ''' </summary>
        <Category("Graphics")> <Description("LevelRange")>
        <[DefaultValue]("10")> Public Property LevelRange() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

        ''' <summary>
        ''' The Boolean goes through YesNoTypeConverter in the grid, as IconTransparency does.
        ''' </summary>
        <Category("ModelCoordinates")> <Description("AutoGrid")>
        <[DefaultValue](False)> <TypeConverter(GetType(YesNoTypeConverter))> Public Property AutoGrid() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)

            End Set
        End Property

        ''' <summary>
        ''' The centre easting, northing and elevation are each held as text with default "0".
        ''' </summary>
        <Category("ModelCoordinates")> <Description("CoordinateCentreEasting")>
        <[DefaultValue]("0")> Public Property CoordinateCentreEasting() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

        <Category("ModelCoordinates")> <Description("CoordinateCentreNorthing")>
        <[DefaultValue]("0")> Public Property CoordinateCentreNorthing() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

        <Category("ModelCoordinates")> <Description("CoordinateCentreElevation")>
        <[DefaultValue]("0")> Public Property CoordinateCentreElevation() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

        ''' <summary>
        ''' The three range properties follow the same pattern as the centre values: String type and
        ''' default "0".
        ''' </summary>
        <Category("ModelCoordinates")> <Description("CoordinateRangeElevation")>
        <[DefaultValue]("0")> Public Property CoordinateRangeElevation() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

        <Category("ModelCoordinates")> <Description("CoordinateRangeNorthing")>
        <[DefaultValue]("0")> Public Property CoordinateRangeNorthing() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

        <Category("ModelCoordinates")> <Description("CoordinateRangeEasting")>
        <[DefaultValue]("0")> Public Property CoordinateRangeEasting() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

        ''' <summary>
        ''' Typed as the axisDirection enum, so the grid offers its members in a drop-down; the
        ''' northing and elevation orientations below follow the same pattern.
        ''' </summary>
        <Category("ModelCoordinates")> <Description("EastingOrientation")>
        <[DefaultValue](0)> Public Property EastingOrientation() As axisDirection
            Get

            End Get
            Set(value As axisDirection)

            End Set
        End Property

        <Category("ModelCoordinates")> <Description("NorthingOrientation")>
        <[DefaultValue](0)> Public Property NorthingOrientation() As axisDirection
            Get

            End Get
            Set(value As axisDirection)

            End Set
        End Property

        <Category("ModelCoordinates")> <Description("ElevationOrientation")>
        <[DefaultValue](0)> Public Property ElevationOrientation() As axisDirection
            Get

            End Get
            Set(value As axisDirection)

            End Set
        End Property

        ''' <summary>
        ''' An EnumGridType value, chosen in the grid from a drop-down list of the enum's members.
        ''' </summary>
        <Category("ModelCoordinates")> <Description("GridType")>
        <[DefaultValue](0)> Public Property GridType() As EnumGridType
            Get

            End Get
            Set(value As EnumGridType)

            End Set
        End Property

        ''' <summary>
        ''' A Direction enum value, also chosen from a drop-down list in the grid.
        ''' </summary>
        <Category("ModelCoordinates")> <Description("GridNorthDirection")>
        <[DefaultValue](0)> Public Property GridNorthDirection() As Direction
            Get

            End Get
            Set(value As Direction)

            End Set
        End Property

        ''' <summary>
        ''' Grid spacing defaults to "10", the same text default as LevelRange.
        ''' </summary>
        <Category("ModelCoordinates")> <Description("SpacingGrid")>
        <[DefaultValue]("10")> Public Property SpacingGrid() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property


    End Class

End Namespace
