' Holds user-editable settings as plain auto-properties that a property grid shows in three
' groups: Video, VentsimSystem and DynamicScriptsVentLog. Attributes carry all the display
' behaviour. Enum properties use GlobalEnumConverter, most Boolean flags use YesNoTypeConverter,
' and the video folder uses the PathPicker editor. No property runs code when read or set, so
' values are only stored and can be assigned in any order.
Imports System.ComponentModel
Imports QualaTro

Namespace GlobalizedPropertyGrid


    ''' <summary>
    ''' Inherits GlobalizedObject, so the grid reaches these properties through that base type. Each
    ''' Description string is the property's own name, except languageUser, which uses "Language".
    ''' </summary>
    Public Class HQClass
        Inherits GlobalizedObject

        Shared Logger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()
#Region "Video Settings"

        ''' <summary>
        ''' The Editor attribute makes the grid open PathPicker for this string instead of plain
        ''' text entry.
        ''' </summary>
        <Editor(GetType(PathPicker), GetType(System.Drawing.Design.UITypeEditor)), Category("Video"),
             Description("VideoFolderSetting")>
        Public Property VideoFolderSetting As String

        <Category("Video"), Description("VideoFPSSetting")>
        Public Property VideoFPSSetting() As Single

        <TypeConverter(GetType(GlobalEnumConverter)), Category("Video"), Description("VideoQualitySetting")>
        Public Property VideoQualitySetting() As typeVideoQuality

        <Category("Video"), Description("VideoStopMotion")>
        Public Property VideoStopMotion() As String

        ''' <summary>
        ''' Property initialisers such as "= True" set the starting value of each new instance.
        ''' YesNoTypeConverter controls how the Boolean appears in the grid.
        ''' </summary>
        <Category("Video"), Description("ActiveWindowOnly"), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property ActiveWindowOnly() As Boolean = True

        <Category("Video"), Description("LaunchVideo"), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property LaunchVideo() As Boolean = True

        <Category("Video"), Description("VideoFolderOpen"), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property VideoFolderOpen As Boolean = True

        <Category("Video"), Description("ScreenCaptures")>
        Public Property ScreenCaptures() As String

        <Category("Video"), Description("MouseHotSpot"), TypeConverter(GetType(YesNoTypeConverter)),
             DefaultValue(True)>
        Public Property MouseHotSpot() As Boolean = True

        ''' <summary>
        ''' VideoSize and VideoFormat have no initialiser, so a new instance starts at the enum
        ''' member whose value is zero.
        ''' </summary>
        <Category("Video"), Description("VideoSize"), TypeConverter(GetType(GlobalEnumConverter)), DefaultValue(True)>
        Public Property VideoSize() As typeVideoSize

        <Category("Video"), Description("VideoFormat"), TypeConverter(GetType(GlobalEnumConverter)),
             DefaultValue(True)>
        Public Property VideoFormat() As typeVideoFormat

#End Region

#Region "VentSim System Settings"
        ''' <summary>
        ''' The read-only auto-property takes LanguageDefault from its initialiser. Outside the
        ''' constructor it cannot be reassigned, so the grid shows it as read-only.
        ''' </summary>
        <Category("VentsimSystem"), DefaultValue(0),
 Description("InstallLanguage"), TypeConverter(GetType(GlobalEnumConverter))>
        Public ReadOnly Property InstallLanguage() As languages = LanguageDefault
        <DefaultValue(0), Category("VentsimSystem"),
         Description("Installer"), TypeConverter(GetType(GlobalEnumConverter))>
        Public ReadOnly Property Installer As enumInstaller = enumInstaller.Zalralor

        ''' <summary>
        ''' Unlike InstallLanguage, this language property is writable, so the user's choice can
        ''' differ from the installed default.
        ''' </summary>
        <Category("VentsimSystem"), Description("Language"), TypeConverter(GetType(GlobalEnumConverter)), DefaultValue(0)>
        Public Property languageUser() As languages = LanguageDefault

        ''' <summary>
        ''' Returns True on every call, without looking at any setting.
        ''' </summary>
        Function ChineseValid() As Boolean


            Return True

        End Function
#End Region
#Region "Script Evaluation"

        <Category("DynamicScriptsVentLog"), DefaultValue(True), Description("ShowNames")>
        Public Property ShowNames As Boolean = True

        <Category("DynamicScriptsVentLog"), DefaultValue(True), Description("ShowDates")>
        Public Property ShowDates As Boolean = True


        <Category("DynamicScriptsVentLog"), DefaultValue(True),
            Description("ShowUnits")>
        Public Property ShowUnits As Boolean = True

        ''' <summary>
        ''' DefaultValue only tells the grid which value counts as the default, for reset and bold
        ''' display. It does not set the property, so ShowMaxSize and ShowMinSize start at 0 until
        ''' they are assigned.
        ''' </summary>
        <Category("DynamicScriptsVentLog"), Description("ShowMaxSize"), DefaultValue(50)>
        Public Property ShowMaxSize As Integer

        <Category("DynamicScriptsVentLog"), Description("ShowMinSize"), DefaultValue(10)>
        Public Property ShowMinSize As Integer


        ''' <summary>
        ''' The colour properties have no initialiser, so each starts as Color.Empty, the default
        ''' value of System.Drawing.Color.
        ''' </summary>
        <Category("DynamicScriptsVentLog"), Description("VentlogTextColour")>
        Public Property VentlogTextColour As System.Drawing.Color

        <Category("DynamicScriptsVentLog"), Description("DynamicSensorTextColour")>
        Public Property DynamicSensorTextColour As System.Drawing.Color


        <Category("DynamicScriptsVentLog"), Description("DynamicSensorBackColour")>
        Public Property DynamicSensorBackColour As System.Drawing.Color

        <Category("DynamicScriptsVentLog"), Description("VentlogBackColour")>
        Public Property VentlogBackColour As System.Drawing.Color

        <Category("DynamicScriptsVentLog"), Description("LabelColorGradient"), DefaultValue(False)>
        Public Property LabelColorGradient As Boolean = True

        <Category("DynamicScriptsVentLog"), Description("ShowComments"), DefaultValue(False)>
        Public Property ShowComments As Boolean = True


        <Category("DynamicScriptsVentLog"), Description("asynchronousUpdate"), DefaultValue(False)>
        Public Property asynchronousUpdate As Boolean = True

        <Category("DynamicScriptsVentLog"), Description("UseDescriptiveName"), DefaultValue(True)>
        Public Property UseDescriptiveName As Boolean = True

        ''' <summary>
        ''' AlarmSound starts at the alarmSounds member with value zero, and the grid shows it
        ''' through GlobalEnumConverter.
        ''' </summary>
        <Category("DynamicScriptsVentLog"), Description("AlarmSound"), TypeConverter(GetType(GlobalEnumConverter))>
        Public Property AlarmSound As alarmSounds


#End Region
    End Class

End Namespace
