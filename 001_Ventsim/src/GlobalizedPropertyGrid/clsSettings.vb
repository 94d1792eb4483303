Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Windows.Forms.Design
Imports Ventsim.PropertyGridEx.CustomClasses

Namespace GlobalizedPropertyGrid

    ''' <summary>
    ''' Settings object for a property grid. Each CategoryAttribute groups its property under a
    ''' heading. DefaultValue is what the grid compares the current value against to decide bold
    ''' display and whether Reset is offered.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> Public Class clsSizeSettings
        Inherits GlobalizedObject

        ''' <summary>
        ''' DefaultValue is written as the Single literal 1.0F to match the Single property. The
        ''' grid tests the current value against it with Equals on boxed values, and a Double 1.0
        ''' never equals a Single 1.0. With a Double default, the entry would show as changed and
        ''' offer Reset even when it held its default.
        ''' </summary>
        <Description("ScaleAirway")> _
       <DefaultValue(1.0F)> _
       <CategoryAttribute("Size")> _
        Public Property ScaleAirway() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property

        ''' <summary>
        ''' The order of attributes in the list has no effect. This entry defaults to 10.0F, apart
        ''' from the 12.0F used by most text sizes below.
        ''' </summary>
        <DefaultValue(10.0F)> _
        <Description("ConvertContourTolerance")> _
        <CategoryAttribute("Size")> _
        Public Property ConvertContourTolerance() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set

        End Property

        ''' <summary>
        ''' As on every entry in this file, Description repeats the property name itself rather than
        ''' a sentence about it.
        ''' </summary>
        <DefaultValue(12.0F)> <CategoryAttribute("Size")> <Description("SizeDataText")> _
        Public Property SizeDataText() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property

        ''' <summary>
        ''' This has the same 12.0F default as SizeDataText, so the two text sizes start out equal.
        ''' </summary>
        <DefaultValue(12.0F)> <CategoryAttribute("Size")> <Description("SizeNodeText")> _
    Public Property SizeNodeText() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property

        ''' <summary>
        ''' Typing 12 in the grid converts to the Single 12.0, which equals this 12.0F default, so
        ''' the entry is not shown as changed.
        ''' </summary>
        <DefaultValue(12.0F)> <Description("CursorScaleSize")> <CategoryAttribute("Size")> _
   Public Property CursorScaleSize() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set

        End Property

        ''' <summary>
        ''' ViewScale also defaults to 12.0F, while ScaleAirway and BoxedTextSizeFactor start at
        ''' 1.0F.
        ''' </summary>
        <DefaultValue(12.0F)> <Description("ViewScale")> <CategoryAttribute("Size")> _
   Public Property ViewScale() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set

        End Property

        ''' <summary>
        ''' This is another text size with the shared 12.0F default.
        ''' </summary>
        <DefaultValue(12.0F)> <Description("SizeAirwayText")> <CategoryAttribute("Size")> _
    Public Property SizeAirwayText() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property

        <DefaultValue(12.0F)> <CategoryAttribute("Size")> <Description("SizeGridSectionText")> _
    Public Property SizeGridSectionText() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property

        ''' <summary>
        ''' SizeNodes defaults to 10.0F, the same as SizeIcons and SizeArrows, not the 12.0F of the
        ''' text sizes.
        ''' </summary>
        <DefaultValue(10.0F)> <CategoryAttribute("Size")> <Description("SizeNodes")> _
   Public Property SizeNodes() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property

        ''' <summary>
        ''' MaximumNodes is the only Integer entry in this class. DefaultValue(4000) is an Integer
        ''' literal, so it equals an Integer value of 4000; a Single 4000.0F default would not.
        ''' </summary>
        <Description("MaximumNodes")> <CategoryAttribute("Size")> <DefaultValue(4000)> _
       Public Property MaximumNodes() As Integer
            Get
                Return 0
            End Get
            Set(ByVal value As Integer)

            End Set
        End Property


        <Description("SizeIcons")> <CategoryAttribute("Size")> <DefaultValue(10.0F)> _
   Public Property SizeIcons() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property


        <DefaultValue(10.0F)> <CategoryAttribute("Size")> <Description("SizeArrows")> _
   Public Property SizeArrows() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set

        End Property

        ''' <summary>
        ''' BoxedTextSizeFactor defaults to 1.0F, the same as ScaleAirway and unlike the 10 and 12
        ''' defaults of the other Size entries.
        ''' </summary>
        <Description("BoxedTextSizeFactor")> _
        <DefaultValue(1.0F)> _
        <CategoryAttribute("Size")> _
        Public Property BoxedTextSizeFactor() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property

        ''' <summary>
        ''' RESETME has no CategoryAttribute, so the property grid lists it under the default "Misc"
        ''' heading instead of "Size".
        ''' </summary>
        <DefaultValue(False)> _
        <Description("RESETME")> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
        Public Property RESETME() As Boolean
            Get
                Return True
            End Get
            Set(ByVal value As Boolean)

            End Set
        End Property

        ''' <summary>
        ''' The grid's Reset command does not reach this method. It only calls methods named Reset
        ''' plus a property name, such as ResetScaleAirway, and otherwise falls back to
        ''' DefaultValue.
        ''' </summary>
        Public Sub ResetCommonVariables()


        End Sub

    End Class

    ''' <summary>
    ''' Text display options for the property grid. The Boolean entries are edited through
    ''' YesNoTypeConverter rather than the standard Boolean converter.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> Public Class clsTextSettings
        Inherits GlobalizedObject

        ''' <summary>
        ''' The DefaultValue comparison is made on the Boolean the property returns, independent of
        ''' the text YesNoTypeConverter shows for it.
        ''' </summary>
        <DefaultValue(True)> _
       <TypeConverter(GetType(YesNoTypeConverter))> _
       <CategoryAttribute("Text")> _
       <Description("IconResistanceText")> _
        Public Property IconResistanceText() As Boolean
            Get
                Return True
            End Get
            Set(ByVal value As Boolean)

            End Set
        End Property


        ''' <summary>
        ''' The setter omits ByVal, but Visual Basic passes by value by default, so it behaves like
        ''' the ByVal setters elsewhere.
        ''' </summary>
        <DefaultValue(True)> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
                    <CategoryAttribute("Text")> _
                    <Description("ShowHeatTextWithAirwayText")> _
        Public Property ShowHeatTextWithAirwayText() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)

            End Set
        End Property


        ''' <summary>
        ''' This defaults to True, like the other Yes/No entries in "Text"; only LabelTextToFront
        ''' and RESETME default to False.
        ''' </summary>
        <DefaultValue(True)> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
        <CategoryAttribute("Text")> _
        <Description("IconFanText")> _
        Public Property IconFanText() As Boolean
            Get
                Return True
            End Get
            Set(ByVal value As Boolean)

            End Set
        End Property
        ''' <summary>
        ''' The default True is a Boolean literal, so it equals the Boolean value directly, with no
        ''' conversion.
        ''' </summary>
        <DefaultValue(True)> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
         <CategoryAttribute("Text")> _
        <Description("TextScaleRelative")> _
        Public Property TextScaleRelative() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)

            End Set
        End Property

        ''' <summary>
        ''' TextInFront is a Single amount with default 5, not a Yes/No switch like the properties
        ''' around it.
        ''' </summary>
        <DefaultValue(5.0F)> _
        <CategoryAttribute("Text")> _
        <Description("TextInFront")> _
         Public Property TextInFront() As Single
            Get
                Return 0
            End Get
            Set(value As Single)

            End Set
        End Property
        ''' <summary>
        ''' TextTransparent also defaults to True and is edited through the same Yes/No converter.
        ''' </summary>
        <DefaultValue(True)> _
         <TypeConverter(GetType(YesNoTypeConverter))> _
         <CategoryAttribute("Text")> _
        <Description("TextTransparent")> _
          Public Property TextTransparent() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)

            End Set
        End Property

        ''' <summary>
        ''' Held as a font name String rather than a Font object; the grid gets its choices through
        ''' FontListConverter.
        ''' </summary>
        <DefaultValue("")> _
        <TypeConverter(GetType(FontListConverter))> _
         <CategoryAttribute("Text")> _
        <Description("FontText")> _
        Public Property FontText() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

        ''' <summary>
        ''' LabelTextToFront carries no CategoryAttribute, so it appears under "Misc", apart from
        ''' the other "Text" entries.
        ''' </summary>
        <DefaultValue(False)> _
         <TypeConverter(GetType(YesNoTypeConverter))> _
        <Description("LabelTextToFront")> _
            Public Property LabelTextToFront() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)

            End Set
        End Property

        ''' <summary>
        ''' Like LabelTextToFront, RESETME has no category and is shown under "Misc".
        ''' </summary>
        <DefaultValue(False)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <Description("RESETME")>
        Public Property RESETME() As Boolean
            Get
                Return True
            End Get
            Set(ByVal value As Boolean)

            End Set
        End Property

        ''' <summary>
        ''' As in clsSizeSettings, the grid's Reset command does not call this method, because its
        ''' name does not follow the Reset-plus-property-name pattern.
        ''' </summary>
        Public Sub ResetCommonVariables()

        End Sub


    End Class

    ''' <summary>
    ''' Power and cost settings grouped under "Power". CostFanPower and MinePowerCost are typed
    ''' String, while NPVRate and MineLife are Single, so code doing arithmetic on the two String
    ''' values has to parse them first.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimPower
        Inherits GlobalizedObject

        ''' <summary>
        ''' DefaultValue is the String "0", and the comparison is a string Equals. A value of "0.0"
        ''' or "0.00" counts as changed and is shown bold, even though it parses to the same number.
        ''' </summary>
        <DefaultValue("0")> _
<CategoryAttribute("Power")> _
<Description("CostFanPower")> _
Public Property CostFanPower() As String
            Get
                Return Nothing
            End Get
            Set(ByVal value As String)

            End Set
        End Property

        ''' <summary>
        ''' NPVRate uses the Single literal 0.0F, so a Single 0 matches the default; a plain Integer
        ''' 0 literal would not equal it.
        ''' </summary>
        <Description("NPVRate")> _
    <DefaultValue(0.0F)> _
     <CategoryAttribute("Power")> _
    Public Property NPVRate() As Single
            Get
                Return 0
            End Get
            Set(value As Single)

            End Set
        End Property

        ''' <summary>
        ''' MineLife likewise uses a Single 0.0F default, so it compares equal to a Single zero.
        ''' </summary>
        <DefaultValue(0.0F)> _
         <CategoryAttribute("Power")> _
           <Description("MineLife")> _
            Public Property MineLife() As Single
            Get
                Return 0
            End Get
            Set(ByVal value As Single)

            End Set
        End Property

        ''' <summary>
        ''' The default "0.1" is compared as text, so "0.10" or ".1" is treated as a change. Code
        ''' reading this setting has to parse it, and parsing "0.1" depends on the decimal separator
        ''' of the culture used.
        ''' </summary>
        <DefaultValue("0.1")> <Description("MinePowerCost")> <CategoryAttribute("Power")> _
        Public Property MinePowerCost() As String
            Get
                Return Nothing
            End Get
            Set(value As String)

            End Set
        End Property

    End Class

End Namespace
