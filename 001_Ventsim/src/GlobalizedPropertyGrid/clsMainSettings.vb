' Holds the main application options as auto-implemented properties that a property grid edits
' through the inherited GlobalizedObject base. The System.ComponentModel attributes set how the
' grid groups, describes, converts and compares each value with its default. The class itself
' contains no logic.
Imports System.ComponentModel
Imports Ventsim.PublicEnums

Namespace GlobalizedPropertyGrid
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsMainSettings : Inherits GlobalizedObject

        <Description("AutoBackup"), DefaultValue(True), TypeConverter(GetType(YesNoTypeConverter))>
        <CategoryAttribute("VentsimMain")>
        Public Property AutoBackup As Boolean

        ''' <summary>
        ''' 5.0F is a Single literal, so the declared default has the same type as the property.
        ''' DefaultValue only marks the value for the grid; it does not assign it.
        ''' </summary>
        <DefaultValueAttribute(5.0F),
         CategoryAttribute("VentsimMain"),
         DescriptionAttribute("AutoBackupTime")>
        Public Property AutoBackupTime As Single

        <DefaultValueAttribute(10),
         CategoryAttribute("VentsimMain"),
         DescriptionAttribute("AutoBackupRedundancyCount")>
        Public Property AutoBackupRedundancyCount As Integer

        <Description("SimulateAirflowOnLoad"),
         DefaultValue(True),
         TypeConverter(GetType(YesNoTypeConverter)),
         Category("VentsimMain")>
        Public Property SimulateAirflowOnLoad As Boolean

        <Description("SimulationHeatOnLoad"), DefaultValue(True), TypeConverter(GetType(YesNoTypeConverter)), CategoryAttribute("VentsimMain")>
        Public Property SimulationHeatOnLoad As Boolean

        ''' <summary>
        ''' RESETME has no category attribute, so the grid lists it under its default Misc group.
        ''' </summary>
        <Description("RESETME"), DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RESETME As Boolean

        <CategoryAttribute("VentsimMain"), DescriptionAttribute("DeswikCoordinate")>
        Public Property DeswikCoordinate As unitnameMenuEnum

        <CategoryAttribute("VentsimMain"), DescriptionAttribute("DeswikShape")>
        Public Property DeswikShape As unitnameMenuEnum

    End Class
End Namespace
