' Groups rendering and graphics display options as auto-implemented properties for a property
' grid, inheriting from GlobalizedObject. The attributes tell the grid which category shows a
' value, which description string to use and which default to compare against. For many Booleans
' they also name a converter. No member contains executable code.
Imports System.ComponentModel
Imports QualaTro

Namespace GlobalizedPropertyGrid
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsRenderSettings : Inherits GlobalizedObject

        ''' <summary>
        ''' AntiAliasing is typed TypeAntiAlias, but its default is written as the Integer literal 0
        ''' rather than as a member of that type. View3D_Type below is declared the same way.
        ''' </summary>
        <CategoryAttribute("Rendering"),
         DescriptionAttribute("AntiAliasing"),
         DefaultValue(0)>
        Public Property AntiAliasing As TypeAntiAlias


        <Category("Rendering"), DescriptionAttribute("TextureExtend"), DefaultValue(True), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property TextureExtend As Boolean

        <CategoryAttribute("Rendering"),
         DefaultValue(0),
         DescriptionAttribute("View3D_Type")>
        Public Property View3D_Type As TypeView3D

        <CategoryAttribute("Rendering"),
         DefaultValue(True),
         DescriptionAttribute("PointOfFocusCursor")>
        Public Property PointOfFocusCursor As Boolean

        ''' <summary>
        ''' Category and CategoryAttribute name the same attribute, so properties using either form
        ''' land in the same Graphics group.
        ''' </summary>
        <Description("MaximumFrameRateActive"),
         Category("Graphics"),
         DefaultValue(120)>
        Public Property MaximumFrameRateActive As Integer

        <CategoryAttribute("Graphics"),
         DefaultValue(120),
         DescriptionAttribute("MaximumFrameRateInActive")>
        Public Property MaximumFrameRateInActive As Integer

        <Description("ShowThickLines"),
         Category("Graphics"),
         TypeConverter(GetType(YesNoTypeConverter)),
         DefaultValue(False)>
        Public Property ShowThickLines As Boolean

        <CategoryAttribute("Graphics"),
         DescriptionAttribute("TransparencyDimming"),
         DefaultValueAttribute(0.15F)>
        Public Property TransparencyDimming As Single

        <CategoryAttribute("Graphics"),
         DescriptionAttribute("BackFaceCulling"), DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property BackFaceCulling As Boolean

        <Description("RotationInertia"),
         Category("Graphics"),
         DefaultValue(True),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RotationInertia As Boolean

        <DefaultValue(60.0F), CategoryAttribute("Graphics"), DescriptionAttribute("RotationDampingAmount")>
        Public Property RotationDampingAmount As Single

        ''' <summary>
        ''' HideTextWhileRotating and RESETME have no category attribute, so the grid shows them in
        ''' its Misc group instead of Graphics.
        ''' </summary>
        <DefaultValueAttribute(False), TypeConverter(GetType(YesNoTypeConverter)), DescriptionAttribute("HideTextWhileRotating")>
        Public Property HideTextWhileRotating As Boolean


        <DescriptionAttribute("RESETME"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False)>
        Public Property RESETME As Boolean

    End Class

End Namespace
