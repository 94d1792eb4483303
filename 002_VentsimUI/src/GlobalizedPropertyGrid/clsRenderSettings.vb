' Holds the 3D view and rendering settings as auto-properties that a property grid displays and
' edits: anti-aliasing, view type, frame-rate caps, line thickness, transparency, clipping,
' culling, rotation, text hiding, lighting, airway texturing and shape quality. The grid groups
' them by their Category attribute, and properties without one fall under Misc. Enum properties
' use GlobalEnumConverter and Boolean switches use YesNoTypeConverter for their display text, and
' the class-level attribute sets the converter for the whole object. None of the setters check
' ranges, so callers get back whatever was stored.
Imports System.ComponentModel

Namespace GlobalizedPropertyGrid

    <System.ComponentModel.TypeConverterAttribute(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsRenderSettings
        Inherits GlobalizedObject

        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' GlobalEnumConverter gives the grid the list and text of the TypeAntiAlias values to
        ''' choose from.
        ''' </summary>
        <Category("Rendering"), Description("AntiAliasing"), TypeConverter(GetType(QualaTro.GlobalEnumConverter)), DefaultValue(0)>
        Public Property AntiAliasing As QualaTro.TypeAntiAlias

        <Category("Rendering"), Description("View3D_Type"), TypeConverter(GetType(QualaTro.GlobalEnumConverter)), DefaultValue(0)>
        Public Property View3D_Type As QualaTro.TypeView3D

        <Category("Rendering"), Description("PointOfFocusCursor"), DefaultValue(True)>
        Public Property PointOfFocusCursor As Boolean

        '--------------------------'
        '    Graphics category     '
        '--------------------------'

        <Category("Graphics"), Description("MaximumFrameRateActive"), DefaultValue(120)>
        Public Property MaximumFrameRateActive As Integer

        ''' <summary>
        ''' This pairs with MaximumFrameRateActive: the defaults are 120 while active and 30 while
        ''' inactive. Both are plain Integers with no lower or upper bound.
        ''' </summary>
        <Category("Graphics"), Description("MaximumFrameRateInActive"), DefaultValue(30)>
        Public Property MaximumFrameRateInActive As Integer

        <Category("Graphics"), Description("ShowThickLines"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False)>
        Public Property ShowThickLines As Boolean

        ''' <summary>
        ''' This is a Single whose default is 0.15F, and nothing in this class limits it to any
        ''' range.
        ''' </summary>
        <Category("Graphics"), Description("TransparencyDimming"), DefaultValue(0.15F)>
        Public Property TransparencyDimming As Single

        <Category("Graphics"), Description("ClipElevationDistance"), DefaultValue(20.0F)>
        Public Property ClipElevationDistance As Single

        <Category("Graphics"), Description("BackFaceCulling"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False)>
        Public Property BackFaceCulling As Boolean

        <Category("Graphics"), Description("RotationInertia"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(True)>
        Public Property RotationInertia As Boolean
        ''' <summary>
        ''' This value is stored separately from RotationInertia; nothing in this class ties one to
        ''' the other.
        ''' </summary>
        <Category("Graphics"), Description("RotationDampingAmount"), DefaultValue(60.0F)>
        Public Property RotationDampingAmount As Single

        ''' <summary>
        ''' This property and the lighting properties below have no Category, so the grid lists them
        ''' under Misc.
        ''' </summary>
        <Description("HideTextWhileRotating"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False)>
        Public Property HideTextWhileRotating As Boolean

        <Description("ShowOrientationArrows"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(True)>
        Public Property ShowOrientationArrows As Boolean

        <Description("DirectLightingBrightness"), DefaultValue(8.0F)>
        Public Property DirectLightingBrightness As Single
        <Description("AngledLightingBrightness"), DefaultValue(0.0F)>
        Public Property AngledLightingBrightness As Single
        <Description("AngledLightingAngle"), DefaultValue(30.0F)>
        Public Property AngledLightingAngle As Single

        ''' <summary>
        ''' The grid groups by Category, not by order of declaration, so these join AntiAliasing and
        ''' the other Rendering properties above.
        ''' </summary>
        <Category("Rendering"), Description("TexturedAirwaysBaseScalingValue"), DefaultValue(80.0F)>
        Public Property TexturedAirwaysBaseScalingValue As Single
        <Category("Rendering"), Description("TexturedAirwaysEnabled"), TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(True)>
        Public Property TexturedAirwaysEnabled As Boolean
        <Category("Rendering"), Description("AirwayShapeQuality"), TypeConverter(GetType(QualaTro.GlobalEnumConverter)), DefaultValue(0)>
        Public Property AirwayShapeQuality As QualaTro.TypeAirwayShapeQuality

        ''' <summary>
        ''' This class keeps its own RESETME flag, separate from the one in clsMainSettings.
        ''' </summary>
        <Description("RESETME"),
         TypeConverter(GetType(YesNoTypeConverter)),
         DefaultValue(False)>
        Public Property RESETME As Boolean
    End Class

End Namespace
