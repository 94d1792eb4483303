' Settings objects edited in a property grid, grouped by feature: airflow confidence, escape
' routes, live view scripts, background colours and diesel emissions. Each class derives from
' GlobalizedObject and uses ConnectStringPropertiesConverter. Most properties declare a grid
' group, a help key and a default through System.ComponentModel attributes. Several diesel and
' perturbation values are kept as text and read as numbers on demand, and RESETME lets a grid
' checkbox act as a command.
Imports System.ComponentModel
Imports QualaTro
Imports CyreVan
Imports ChasmLicensing
Namespace GlobalizedPropertyGrid

  <TypeConverter(GetType(ConnectStringPropertiesConverter))>
  Public Class clsAirflowConfidenceSettings
    Inherits GlobalizedObject

    ''' <summary>
    ''' DefaultValue only tells the grid and serializers which value counts as unchanged, so it is
    ''' shown unbolded and can be restored by Reset. It does not initialize the property, so a new
    ''' instance holds 0 here until set.
    ''' </summary>
    <DefaultValue(100)>
    <Description("ConfidenceTrials")>
    <Category("AirflowConfidence")>
    Public Property trials As Integer

    ''' <summary>
    ''' This value is stored as text, so the default is the string "0.3333" and nothing in this
    ''' class converts it to a number.
    ''' </summary>
    <DefaultValue("0.3333")>
    <Category("AirflowConfidence")>
    <Description("ConfidenceMaximumPerturbation")>
    Public Property maximumPerturbation As String
  End Class

  <TypeConverter(GetType(ConnectStringPropertiesConverter))>
  Public Class clsEscapeRouteSettings
    Inherits GlobalizedObject

    <DefaultValue(50)>
    <Description("SearchIterations")>
    <Category("EscapeRoutes")>
    Public Property SearchIterations As Integer

    ''' <summary>
    ''' The F suffix makes the attribute's value a Single so it can compare equal to the property's
    ''' value, since a boxed Double 200.0 never equals a boxed Single.
    ''' </summary>
    <DefaultValue(200.0F)>
    <Category("EscapeRoutes")>
    <Description("STEL")>
    Public Property STEL As Single

    <Category("EscapeRoutes")>
    <Description("TWA")>
    <DefaultValue(35.0F)>
    Public Property TWA As Single

    <Category("EscapeRoutes")>
    <Description("SmokeFactor")>
    <DefaultValue(1.4F)>
    Public Property SmokeFactor As Single

    <Description("ClimbRate")>
    <Category("EscapeRoutes")>
    <DefaultValue(350.0F)>
    Public Property ClimbRate As Single

    <Description("WalkRate")>
    <Category("EscapeRoutes")>
    <DefaultValue(3500.0F)>
    Public Property WalkRate As Single

    <Category("EscapeRoutes")>
    <Description("WeightFactorForPreferredEscapeRoutes")>
    <DefaultValue(200.0F)>
    Public Property WeightFactorForPreferredEscapeRoutes As Single

    <Category("EscapeRoutes")>
    <Description("MaxDistanceEscapeRouteSearch")>
    <DefaultValue(2000.0F)>
    Public Property MaxDistanceEscapeRouteSearch As Single

    <DefaultValue(False)>
    <Category("EscapeRoutes")>
    <Description("UseRussianStandard")>
    Public Property UseRussianStandard As Boolean

    <DefaultValue(500.0F)>
    <Description("RefugeBayCoverageDistance")>
    <Category("EscapeRoutes")>
    Public Property RefugeBayCoverageDistance As Single

    <Category("EscapeRoutes")>
    <Description("DefaultRefugeBayWorkerCapacity")>
    <DefaultValue(20)>
    Public Property DefaultRefugeBayWorkerCapacity As Integer
  End Class

  <TypeConverter(GetType(ConnectStringPropertiesConverter))>
  Public Class clsLiveScripts
    Inherits GlobalizedObject

    <Category("LiveViewScripts")>
    <Description("ExampleFileLoops")>
    Public Property ExampleFileLoops As Integer

    <Description("ExampleFileTime")>
    <Category("LiveViewScripts")>
    Public Property ExampleFileTime As Integer
  End Class

  <TypeConverter(GetType(ConnectStringPropertiesConverter))>
  Public Class clsBackground
    Inherits GlobalizedObject
    ''' <summary>
    ''' The enum is shown and parsed through GlobalEnumConverter instead of the standard enum
    ''' converter.
    ''' </summary>
    <Category("Colours")>
    <Description("PresetBackgroundColours")>
    <DefaultValue(0)>
    <TypeConverter(GetType(GlobalEnumConverter))>
    Public Property BackgroundPresets As EnumBackgroundPresets

    <Category("Colours")>
    <Description("BackgroundColourBottom")>
    Public Property BackgroundColourBottom As Color

    <Category("Colours")>
    <Description("BackgroundColourTop")>
    Public Property BackgroundColourTop As Color


    <Category("Colours")>
    <Description("BackgroundPictureType")>
    <TypeConverter(GetType(GlobalEnumConverter))>
    <DefaultValue(0)>
    Public Property BackgroundPictureType As EnumTexture


    <Category("Colours")>
    <Description("BackgroundPictureTinting")>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <DefaultValue(True)>
    Public Property BackgroundPictureTinting As Boolean
    ''' <summary>
    ''' This works as a one-shot command. The getter always returns False, which matches the default
    ''' so the box never appears ticked, and setting True runs ResetCommonVariables instead of
    ''' storing anything.
    ''' </summary>
    <DefaultValue(False)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("RESETME")>
    Public Property RESETME As Boolean
      Get
        Return False
      End Get
      Set(value As Boolean)
        If value Then
          ResetCommonVariables()
        End If
      End Set
    End Property

    ''' <summary>
    ''' Only the preset and tinting are restored; both colours and the picture type keep their
    ''' current values.
    ''' </summary>
    Public Sub ResetCommonVariables()
      BackgroundPresets = EnumBackgroundPresets.BlackGround
      BackgroundPictureTinting = True
    End Sub
  End Class
  <TypeConverter(GetType(ConnectStringPropertiesConverter))>
  Public Class clsSimDPM
    Inherits GlobalizedObject

    <Description("DecayDPMHalfLifeSec")>
    <Category("Diesel")>
    <DefaultValue(0.0F)>
    Public Property DecayDPMHalfLifeSec As Single

    ''' <summary>
    ''' Val reads the leading numeric part of the text with a period as the decimal separator
    ''' whatever the culture, so "5" gives 5 and "0.2x" gives 0.2, and the Double result is narrowed
    ''' to Single.
    ''' </summary>
    Public Function _dieselNO2NOx() As Single
      Return CSng(Val(DieselNO2NOxratio))
    End Function

    <Category("Diesel")>
    <Description("DieselNO2NOxratio")>
    <DefaultValue("5")>
    Public Property DieselNO2NOxratio As String
    <Category("Diesel")>
    <DefaultValue("0.1")>
    <Description("DieselParticleEmmisions")>
    Public Property DieselParticleEmmisions As String


    <Description("DieselCOYield")>
    <DefaultValue("0.1")>
    <Category("Diesel")>
    Public Property DieselCOYield As String
    <Description("DieselO2Consumed")>
    <Category("Diesel")>
    <DefaultValue("780")>
    Public Property DieselO2Consumed As String
    <DefaultValue("0.1")>
    <Category("Diesel")>
    <Description("DieselCO2Yield")>
    Public Property DieselCO2Yield As String
    <Category("Diesel")>
    <Description("DieselNOxYield")>
    <DefaultValue("0.1")>
    Public Property DieselNOxYield As String
    <Description("DieselFlowRequirement")>
    <DefaultValue("0.06")>
    <Category("Diesel")>
    Public Property DieselFlowRequirement As String
    ''' <summary>
    ''' This is a plain auto-property, so unlike the background class a True set here is stored and
    ''' read back, and nothing in this class reacts to it.
    ''' </summary>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <DefaultValue(False)>
    <Description("RESETME")>
    Public Property RESETME As Boolean

  End Class
End Namespace
