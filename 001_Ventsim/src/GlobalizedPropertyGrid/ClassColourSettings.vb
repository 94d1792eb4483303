' Declares grouped settings objects for a property grid: airflow confidence trials, escape route
' defaults, live view script timing, diesel emission settings, background and display colours, and
' mouse and zoom controls. Each class inherits GlobalizedObject and is tagged with
' ConnectStringPropertiesConverter. Most properties carry Description, Category and DefaultValue
' metadata, which the grid reads to label, group and mark values. DefaultValue is only metadata
' and does not assign the property, so an auto-property starts at its type's zero value unless
' something sets it. Several numeric settings are held as strings and must be parsed by whoever
' reads them.
Imports System.ComponentModel
Imports QualaTro.Common

Namespace GlobalizedPropertyGrid
    ''' <summary>
    ''' The trials property shows the DefaultValue rule: the grid treats 100 as its default, but the
    ''' auto-property itself holds 0 until it is assigned.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsAirflowConfidenceSettings
        Inherits GlobalizedObject


#Region "Confidence"
        <DefaultValue(100)> _
        <Description("ConfidenceTrials")> _
        <Category("AirflowConfidence")> _
        Public Property trials As Integer

        ''' <summary>
        ''' This property is kept as a String, so the grid compares it with the default "0.3333" as
        ''' text. A value entered as "0.33330" therefore counts as changed even though it is
        ''' numerically equal.
        ''' </summary>
        <Description("ConfidenceMaximumPerturbation")> _
        <DefaultValue("0.3333")> _
        <Category("AirflowConfidence")> _
        Public Property maximumPerturbation As String

#End Region

    End Class
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsEscapeRouteSettings
        Inherits GlobalizedObject

        <Description("SearchIterations")> _
        <Category("EscapeRouteDefaults")> _
        <DefaultValue(50)> _
        Public Property SearchIterations As Integer

        ''' <summary>
        ''' The F suffix makes DefaultValue store a Single, which matches the property type. A
        ''' Double literal would never equal the boxed Single value, so the grid would never see the
        ''' property as being at its default.
        ''' </summary>
        <Description("STEL")> _
        <Category("EscapeRouteDefaults")> _
        <DefaultValue(200.0F)> _
        Public Property STEL As Single

        <Description("TWA")> _
        <Category("EscapeRouteDefaults")> _
        <DefaultValue(35.0F)> _
        Public Property TWA As Single

        <Description("SmokeFactor")> _
        <Category("EscapeRouteDefaults")> _
        <DefaultValue(1.4F)> _
        Public Property SmokeFactor As Single

        <Description("ClimbRate")> _
        <Category("EscapeRouteDefaults")> _
        <DefaultValue(350.0F)> _
        Public Property ClimbRate As Single

        <Category("EscapeRouteDefaults")> _
        <Description("WalkRate")> _
        <DefaultValue(3500.0F)> _
        Public Property WalkRate As Single
    End Class
    ''' <summary>
    ''' Live view script timing settings, grouped under "LiveViewScripts".
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsLiveScripts
        Inherits GlobalizedObject


#Region "LiveView CMD "

        ''' <summary>
        ''' Neither timing property has a DefaultValue, so the grid has no reference value to
        ''' compare against or reset to.
        ''' </summary>
        <Description("ExampleFileLoops")> _
        <Category("LiveViewScripts")> _
        Public Property ExampleFileLoops As Integer
        <Description("ExampleFileTime")> _
        <Category("LiveViewScripts")> _
        Public Property ExampleFileTime As Integer
#End Region

    End Class
    ''' <summary>
    ''' Diesel emission inputs. Most are held as strings, and only the NO2/NOx ratio has a numeric
    ''' accessor here.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsSimDPM
        Inherits GlobalizedObject

#Region "Diesel"


        <Description("DecayDPMHalfLifeSec")> _
        <Category("Diesel")> _
        <DefaultValue(0.0F)> _
        Public Property DecayDPMHalfLifeSec As Single

        ''' <summary>
        ''' This backing field is shared by DieselNO2NOxratio and _dieselNO2NOx, so the text edited
        ''' in the grid is exactly what the numeric accessor reads.
        ''' </summary>
        Private m_DieselNO2NOx As String
        ''' <summary>
        ''' Passes the stored string through ConvertStringToArray and converts only element 0 to
        ''' Single, ignoring any further elements. A first element that cannot be converted makes
        ''' CType fail at run time.
        ''' </summary>
        Public Function _dieselNO2NOx() As Single
            Return CType(ConvertStringToArray(m_DieselNO2NOx)(0), Single)
        End Function


        ''' <summary>
        ''' The default "5" is a string to match the String property type; an Integer default would
        ''' never compare equal to the stored text.
        ''' </summary>
        <Description("DieselNO2NOxratio")> _
        <Category("Diesel")> _
        <DefaultValue("5")> _
        Public Property DieselNO2NOxratio As String
            Get
                Return m_DieselNO2NOx

            End Get
            Set(value As String)
                m_DieselNO2NOx = value
            End Set
        End Property


        ''' <summary>
        ''' This explicit backing field adds no logic: the getter and setter pass the string through
        ''' unchanged, with no parsing or validation.
        ''' </summary>
        Private m_DieselParticleEmmisions As String
        <Category("Diesel")> _
        <Description("DieselParticleEmmisions")> _
        <DefaultValue("0.1")> _
        Public Property DieselParticleEmmisions As String
            Get
                Return m_DieselParticleEmmisions
            End Get
            Set(value As String)
                m_DieselParticleEmmisions = value

            End Set
        End Property
#Region "CO"
        ''' <summary>
        ''' The CO, CO2 and NOx yields are auto-property strings defaulting to "0.1". Like the other
        ''' string-held numbers, they are not checked when set.
        ''' </summary>
        <Description("DieselCOYield")> _
        <Category("Diesel")> _
        <DefaultValue("0.1")> _
        Public Property DieselCOYield As String

#End Region

#Region "CO2"

        <Category("Diesel")> _
        <Description("DieselCO2Yield")> _
        <DefaultValue("0.1")> _
        Public Property DieselCO2Yield As String

#End Region

        <Category("Diesel")> _
        <Description("DieselNOxYield")> _
        <DefaultValue("0.1")> _
        Public Property DieselNOxYield As String

#End Region
        ''' <summary>
        ''' RESETME has no Category, so the grid lists it outside the Diesel group.
        ''' YesNoTypeConverter controls how this Boolean is displayed and edited.
        ''' </summary>
        <DefaultValue(False)> _
        <Description("RESETME")> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
        Public Property RESETME() As Boolean
    End Class
    ''' <summary>
    ''' Background appearance settings: a top and bottom colour, a texture choice, and whether the
    ''' picture is tinted.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsBackground
        Inherits GlobalizedObject

        ''' <summary>
        ''' The two background colours have no DefaultValue, unlike the other properties in this
        ''' class, so the grid cannot reset them.
        ''' </summary>
        <Description("BackgroundColourBottom")> _
        <Category("Colours")> _
        Public Property BackgroundColourBottom() As Color

        <Description("BackgroundColourTop")> _
        <Category("Colours")> _
        Public Property BackgroundColourTop() As Color

        <DefaultValue(0)> _
        <Description("BackgroundPictureType")> _
        <Category("Colours")> _
        Public Property BackgroundPictureType() As QualaTro.EnumTexture
        <TypeConverter(GetType(YesNoTypeConverter))> _
        <Description("BackgroundPictureTinting")> _
        <DefaultValue(True)> _
        <Category("Colours")> _
        Public Property BackgroundPictureTinting() As Boolean


        <DefaultValue(False)> _
        <Description("RESETME")> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
        Public Property RESETME() As Boolean

        Public Sub ResetCommonVariables()
        End Sub
    End Class
    ''' <summary>
    ''' Display colour settings for the grid, data boxes, text and selection, plus a brightness
    ''' factor and a print option.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsColorSettings
        Inherits GlobalizedObject

        <DefaultValue(0)> _
        <Description("GridColour")> _
        <Category("Colours")> _
        Public Property GridColour() As Color

        <DefaultValue(0)> _
        <Description("DataboxColourFront")> _
        <Category("Colours")> _
        Public Property DataboxColourFront() As Color


        <DefaultValue(0)> _
        <Description("DataboxColourBack")> _
        <Category("Colours")> _
        Public Property DataboxColourBack() As Color


        <DefaultValue(0)> _
        <Description("GridSheet")> _
        <Category("Colours")> _
        Public Property GridSheet() As Color

        <DefaultValue(0)> _
        <Description("ColourTextData")> _
        <Category("Colours")> _
        Public Property ColourTextData() As Color


        ''' <summary>
        ''' Unlike its neighbours, this colour is in the "Text Options" category, so the grid shows
        ''' it in a separate group.
        ''' </summary>
        <DefaultValue(0)> _
        <Description("ColourTextBackground")> _
        <Category("Text Options")> _
        Public Property ColourTextBackground() As Color


        <DefaultValue(0)> _
        <Description("ColourTextAirway")> _
        <Category("Colours")> _
        Public Property ColourTextAirway() As Color

        <DefaultValue(0)> _
        <Description("ColourTextNode")> _
        <Category("Colours")> _
        Public Property ColourTextNode() As Color

        <DefaultValue(0)> _
        <Description("SelectionColour")> _
        <Category("Colours")> _
        Public Property SelectionColour() As Color

        ''' <summary>
        ''' The Single default of 1.0F matches the property type. This is the only non-colour
        ''' numeric setting in the class.
        ''' </summary>
        <DefaultValue(1.0F)> _
        <Description("Brightness")> _
        <Category("Colours")> _
        Public Property Brightness As Single


        <TypeConverter(GetType(YesNoTypeConverter))> _
        <Description("PrintWhiteBackground")> _
        <DefaultValue(False)> _
        <Category("Colours")> _
        Public Property PrintWhiteBackground() As Boolean
        <DefaultValue(False)> _
        <Description("RESETME")> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
        Public Property RESETME() As Boolean

        Public Sub ResetCommonVariables()
        End Sub

    End Class
    ''' <summary>
    ''' Mouse snapping, zoom and 3D mouse settings. SnapTolerance, MinZoomDistance and ZoomSteps are
    ''' all Singles with a default of 10.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsControls
        Inherits GlobalizedObject


        ' Mouse and Snap Settings
        <DefaultValue(10.0F)> _
        <Description("SnapTolerance")> _
        <Category("Controls")> _
        Public Property SnapTolerance() As Single


        Public Function SnapPixels() As Integer
        End Function


        ' Zoom Options
        <Description("MinZoomDistance")> _
        <Category("Controls")> _
        <DefaultValue(10.0F)> _
        Public Property MinZoomDistance() As Single

        <DefaultValue(10.0F)> _
        <Description("ZoomSteps")> _
        <Category("Controls")> _
        Public Property ZoomSteps() As Single


        ' Mouse and Snap Settings
        <Description("Use3DMouse")> _
        <Category("Controls")> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
        <DefaultValue(True)> _
        Public Property Use3DMouse() As Boolean


        ' Zoom Options
        <Description("InvertZoom")> _
        <Category("Controls")> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
        <DefaultValue(True)> _
        Public Property InvertZoom() As Boolean
        ''' <summary>
        ''' As in the other classes, RESETME defaults to False and has no Category, so it appears
        ''' outside the Controls group.
        ''' </summary>
        <DefaultValue(False)> _
        <Description("RESETME")> _
        <TypeConverter(GetType(YesNoTypeConverter))> _
        Public Property RESETME() As Boolean

        Public Sub ResetCommonVariables()
        End Sub

    End Class
End Namespace
