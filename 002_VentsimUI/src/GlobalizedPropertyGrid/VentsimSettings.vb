' Defines three settings objects for a property grid: colours, mouse and zoom controls, and model
' coordinates. Each class inherits GlobalizedObject and uses ConnectStringPropertiesConverter,
' while attributes on each property supply its grid group, description text and default. Restoring
' defaults is handed to BORM through each class's ResetCommonVariables. The helpers SnapPixels,
' _CoordCenter and _ModelSize read the global settings (modSystemSettings.SystemSet and SysSet)
' rather than the instance they are called on, so they reflect whichever object is stored there.
Imports System.Drawing.Design
Imports QualaTro
Imports System.ComponentModel
Imports VentsimUI.GlobalizedPropertyGrid
Imports System.Drawing
Imports ceometric.VectorGeometry
Imports ceometric.ComputationalGeometry

Namespace GlobalizedPropertyGrid
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsColorSettings
        Inherits GlobalizedObject

        ''' <summary>
        ''' The Description text repeats the property name; the same pattern holds for every
        ''' property in this file.
        ''' </summary>
        <System.ComponentModel.Description("GridColour")>
        <System.ComponentModel.Category("Colours")>
        Public Property GridColour() As Color

        <System.ComponentModel.Description("DataboxColourFront")>
        <System.ComponentModel.Category("Colours")>
        Public Property DataboxColourFront() As Color

        <System.ComponentModel.Description("DataboxColourBack")>
        <System.ComponentModel.Category("Colours")>
        Public Property DataboxColourBack() As Color

        <System.ComponentModel.Description("DataboxColourBorder")>
        <System.ComponentModel.Category("Colours")>
        Public Property DataboxColourBorder() As Color

        ''' <summary>
        ''' DefaultValue here, as elsewhere in the file, only tells the property grid which value
        ''' counts as unchanged; it does not initialise the auto-property, so the starting value
        ''' comes from whatever loads or resets these settings.
        ''' </summary>
        <System.ComponentModel.Description("DataboxColourSetting")>
        <System.ComponentModel.DefaultValue(0)>
        <System.ComponentModel.Category("Colours")>
        Public Property DataboxColourSetting() As TypeDataboxColour

        <System.ComponentModel.Description("GridSheet")>
        <System.ComponentModel.Category("Colours")>
        Public Property GridSheet() As Color

        <System.ComponentModel.Description("ColourTextData")>
        <System.ComponentModel.Category("Colours")>
        Public Property ColourTextData() As Color

        ''' <summary>
        ''' Filed under "Text Options" rather than "Colours", so the grid shows it apart from the
        ''' other text colours.
        ''' </summary>
        <System.ComponentModel.Description("ColourTextBackground")>
        <System.ComponentModel.Category("Text Options")>
        Public Property ColourTextBackground() As Color

        <System.ComponentModel.Description("ColourTextAirway")>
        <System.ComponentModel.Category("Colours")>
        Public Property ColourTextAirway() As Color

        <System.ComponentModel.Description("ColourTextNode")>
        <System.ComponentModel.Category("Colours")>
        Public Property ColourTextNode() As Color

        <System.ComponentModel.Description("SelectionColour")>
        <System.ComponentModel.Category("Colours")>
        Public Property SelectionColour() As Color

        <System.ComponentModel.Description("AirwayDrawingGuideColour")>
        <System.ComponentModel.Category("Colours")>
        Public Property AirwayDrawingGuideColour() As Color

        <System.ComponentModel.Description("Brightness")>
        <System.ComponentModel.Category("Colours")>
        <System.ComponentModel.DefaultValue(1.0F)>
        Public Property Brightness() As Single

        ''' <summary>
        ''' YesNoTypeConverter controls how this Boolean is shown and entered in the grid instead of
        ''' the plain True/False editor.
        ''' </summary>
        <System.ComponentModel.Description("PrintWhiteBackground")>
        <System.ComponentModel.Category("Colours")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property PrintWhiteBackground As Boolean

        <System.ComponentModel.Description("NorthArrowColour")>
        <System.ComponentModel.Category("Colours")>
        Public Property NorthArrowColour() As Color

        <System.ComponentModel.Description("EastArrowColour")>
        <System.ComponentModel.Category("Colours")>
        Public Property EastArrowColour() As Color

        <System.ComponentModel.Description("UpArrowColour")>
        <System.ComponentModel.Category("Colours")>
        Public Property UpArrowColour() As Color

        ''' <summary>
        ''' Has no Category attribute, so the property grid lists it under its default group rather
        ''' than beside the colour settings.
        ''' </summary>
        <System.ComponentModel.Description("RESETME")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property RESETME As Boolean

        ''' <summary>
        ''' Delegates to BORM.ResetColorSettings; nothing in this class reads or writes its own
        ''' fields here.
        ''' </summary>
        Public Sub ResetCommonVariables()
            BORM.ResetColorSettings()
        End Sub

    End Class
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsControls
        Inherits GlobalizedObject

        <System.ComponentModel.Description("SnapTolerance")>
        <System.ComponentModel.DefaultValue(10.0F)>
        <System.ComponentModel.Category("Controls")>
        Public Property SnapTolerance() As Single

        ''' <summary>
        ''' Converts the snap tolerance into a whole number of pixels by dividing by the
        ''' projection's scaleXduMetre. The tolerance comes from
        ''' modSystemSettings.SystemSet.Controls, not from Me, so it uses this instance's value only
        ''' when this instance is the one held there.
        ''' </summary>
        Public Function SnapPixels() As Integer
            ' The Single quotient is narrowed to Integer by rounding to the nearest whole number,
            ' with halves going to the even number: 10 / 4 = 2.5 gives 2 and 10 / 3 ≈ 3.33 gives
            ' 3. A scaleXduMetre of zero gives an infinite quotient, which cannot be converted to
            ' Integer.
            Dim snap As Integer = modSystemSettings.SystemSet.Controls.SnapTolerance / BORM.CurrentProjection.scaleXduMetre
            ' Clamps small results so a snap area is never under one pixel: 10 / 25 = 0.4 rounds
            ' to 0 and becomes 1.
            If snap < 1 Then snap = 1
            Return snap
        End Function


        <System.ComponentModel.Description("MinZoomDistance")>
        <System.ComponentModel.DefaultValue(10.0F)>
        <System.ComponentModel.Category("Controls")>
        Public Property MinZoomDistance() As Single

        <System.ComponentModel.Description("ZoomSteps")>
        <System.ComponentModel.DefaultValue(10.0F)>
        <System.ComponentModel.Category("Controls")>
        Public Property ZoomSteps() As Single

        <TypeConverter(GetType(YesNoTypeConverter))>
        <System.ComponentModel.Description("Use3DMouse")>
        <DefaultValue(True)>
        <System.ComponentModel.Category("Controls")>
        Public Property Use3DMouse() As Boolean

        <TypeConverter(GetType(YesNoTypeConverter))>
        <System.ComponentModel.Description("InvertZoom")>
        <DefaultValue(True)>
        <System.ComponentModel.Category("Controls")>
        Public Property InvertZoom() As Boolean

        ''' <summary>
        ''' Without an access modifier the property is Public. Browsable(True) matches the grid's
        ''' default and only makes the listing explicit.
        ''' </summary>
        <Browsable(True)>
        <DefaultValue(5.0F)>
        <System.ComponentModel.Description("HVACDuctDrawAngleSnapTolerance")>
        <System.ComponentModel.Category("Controls")>
        Property HVACDuctDrawAngleSnapTolerance() As Single

        ''' <summary>
        ''' Delegates to BORM.ResetControls.
        ''' </summary>
        Public Sub ResetCommonVariables()
            BORM.ResetControls()
        End Sub
    End Class

    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsCoordinates
        Inherits GlobalizedObject

        ''' <summary>
        ''' Builds the model centre from SysSet.Coordinates, not from Me. The three String
        ''' properties are passed straight to the vectordbl3 constructor, so each must be text that
        ''' converts to a number. With "100", "200" and "50" stored there, the result is (100, 200,
        ''' 50).
        ''' </summary>
        Public Function _CoordCenter() As vectordbl3
            With SysSet.Coordinates
                Return New vectordbl3(.CoordinateCentreEasting, .CoordinateCentreNorthing, .CoordinateCentreElevation)
            End With
        End Function
        ''' <summary>
        ''' Same pattern as _CoordCenter, using the three CoordinateRange strings for the model's
        ''' extent on each axis.
        ''' </summary>
        Public Function _ModelSize() As vectordbl3
            With SysSet.Coordinates
                Return New vectordbl3(.CoordinateRangeEasting, .CoordinateRangeNorthing, .CoordinateRangeElevation)
            End With
        End Function


        ''' <summary>
        ''' Stored as text and placed in the "Graphics" group, even though the rest of this class
        ''' sits under "ModelCoordinates".
        ''' </summary>
        <Category("Graphics")>
        <System.ComponentModel.Description("LevelRange")>
        <System.ComponentModel.DefaultValue("10")>
        Property LevelRange As String

        ''' <summary>
        ''' GlobalEnumConverter supplies the text the grid shows for each axisDirection value.
        ''' DefaultValue(0) marks the enum's zero member as the unchanged value.
        ''' </summary>
        <System.ComponentModel.DefaultValue(0)>
        <System.ComponentModel.TypeConverter(GetType(GlobalEnumConverter))>
        <System.ComponentModel.Description("EastingOrientation")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property EastingOrientation() As axisDirection

        <System.ComponentModel.DefaultValue(0)>
        <System.ComponentModel.TypeConverter(GetType(GlobalEnumConverter))>
        <System.ComponentModel.Description("NorthingOrientation")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property NorthingOrientation() As axisDirection

        <System.ComponentModel.DefaultValue(0)>
        <System.ComponentModel.TypeConverter(GetType(GlobalEnumConverter))>
        <System.ComponentModel.Description("ElevationOrientation")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property ElevationOrientation() As axisDirection

        <System.ComponentModel.DefaultValue(0)>
        <System.ComponentModel.TypeConverter(GetType(GlobalEnumConverter))>
        <System.ComponentModel.Description("GridType")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property GridType() As EnumGridType

        <System.ComponentModel.DefaultValue(0)>
        <System.ComponentModel.TypeConverter(GetType(GlobalEnumConverter))>
        <System.ComponentModel.Description("GridNorthDirection")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property GridNorthDirection() As Direction

        ''' <summary>
        ''' Kept as a String like the coordinate fields, so a numeric check or conversion happens
        ''' wherever the spacing is read, not here.
        ''' </summary>
        <System.ComponentModel.DefaultValue("10")>
        <System.ComponentModel.Description("SpacingGrid")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property SpacingGrid As String

        <System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter))>
        <System.ComponentModel.DefaultValue(False)>
        <System.ComponentModel.Description("AutoGrid")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property AutoGrid As Boolean

        ''' <summary>
        ''' The centre and range values are strings. Their only use in this file is through
        ''' _CoordCenter and _ModelSize, which convert them to numbers.
        ''' </summary>
        <System.ComponentModel.DefaultValue("0")>
        <System.ComponentModel.Description("CoordinateCentreEasting")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property CoordinateCentreEasting() As String

        <System.ComponentModel.DefaultValue("0")>
        <System.ComponentModel.Description("CoordinateCentreNorthing")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property CoordinateCentreNorthing() As String

        <System.ComponentModel.DefaultValue("0")>
        <System.ComponentModel.Description("CoordinateCentreElevation")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property CoordinateCentreElevation() As String

        <System.ComponentModel.DefaultValue("0")>
        <System.ComponentModel.Description("CoordinateRangeEasting")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property CoordinateRangeEasting() As String

        <System.ComponentModel.DefaultValue("0")>
        <System.ComponentModel.Description("CoordinateRangeNorthing")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property CoordinateRangeNorthing() As String

        <System.ComponentModel.DefaultValue("0")>
        <System.ComponentModel.Description("CoordinateRangeElevation")>
        <System.ComponentModel.Category("ModelCoordinates")>
        Public Property CoordinateRangeElevation() As String

    End Class


End Namespace
