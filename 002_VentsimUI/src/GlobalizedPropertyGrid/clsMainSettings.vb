' Holds the main application settings as auto-properties that a property grid shows and edits
' through their ComponentModel attributes: automatic backup on or off, the interval in minutes,
' how many backups to keep, a reset flag, and two unitnameMenuEnum choices. The class-level
' TypeConverterAttribute sets the converter for the whole object.
Imports System.ComponentModel

Namespace GlobalizedPropertyGrid

    <System.ComponentModel.TypeConverterAttribute(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsMainSettings
        Inherits GlobalizedObject

        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' DefaultValue only tells the grid which value counts as default (shown non-bold, restored
        ''' by Reset); it does not initialize the auto-property, which starts at the type's default.
        ''' </summary>
        <Category("VentsimMain"),
         Description("AutoBackup"),
         TypeConverter(GetType(YesNoTypeConverter)),
         DefaultValue(True)>
        Public Property AutoBackup As Boolean

        ''' <summary>
        ''' The default is 5.0F, a Single like the property, so the grid recognises an interval of 5
        ''' as the default.
        ''' </summary>
        <Category("VentsimMain"),
         Description("Backup Frequency (minutes) - default backup every 5 minutes"),
         DefaultValue(5.0F)>
        Public Property AutoBackupTime As Single

        <Category("VentsimMain"),
         Description("The total number of backup files to keep in the backup folder, default - the ten last backups created"),
         DefaultValue(10)>
        Public Property AutoBackupRedundancyCount As Integer

        ''' <summary>
        ''' With no Category attribute, this flag is listed under the grid's Misc group.
        ''' </summary>
        <Description("RESETME"),
         TypeConverter(GetType(YesNoTypeConverter)),
         DefaultValue(False)>
        Public Property RESETME As Boolean

        <Description("DeswikCoordinate"),
         Category("VentsimMain"),
         TypeConverter(GetType(QualaTro.GlobalEnumConverter))>
        Public Property DeswikCoordinate As unitnameMenuEnum

        <Description("DeswikShape"),
         Category("VentsimMain"),
         TypeConverter(GetType(QualaTro.GlobalEnumConverter))>
        Public Property DeswikShape As unitnameMenuEnum

    End Class


End Namespace
