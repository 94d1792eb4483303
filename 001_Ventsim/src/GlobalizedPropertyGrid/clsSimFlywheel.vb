' Holds the thermal flywheel simulation's settings for a property grid: cycle time, an auto
' variance, dry and wet bulb bounds, the winter and summer bulb temperatures and the warmest
' month. Temperatures and the variance are kept as text, so the grid edits them as strings. The
' fly*Min and fly*Max functions parse them on each call and widen the winter and summer values by
' the variance to give lower and upper bounds. The DefaultValue attributes only tell the grid
' which value counts as the default; they do not set the property.
Imports System.ComponentModel

Namespace GlobalizedPropertyGrid
    ''' <summary>
    ''' Thermal Flywheel Simulation Data
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))> _
    Public Class clsSimFlywheel
        Inherits GlobalizedObject

        ''' <summary>
        ''' The winter value less the variance: WinterDryBulb "5" and AutoVariance "10" give -5.
        ''' Single.Parse uses the current culture and throws when either text is Nothing or not a
        ''' number.
        ''' </summary>
        Public Function flyDBMin() As Single
            Return WinterDB() - Single.Parse(AutoVariance)
        End Function
        Public Function flyWBMin() As Single
            Return WinterWB() - Single.Parse(AutoVariance)
        End Function

        ''' <summary>
        ''' The summer value plus the variance: SummerDryBulb "30" and AutoVariance "10" give 40.
        ''' </summary>
        Public Function flyDBMax() As Single
            Return SummerDB() + Single.Parse(AutoVariance)
        End Function
        Public Function flyWBMax() As Single
            Return SummerWB() + Single.Parse(AutoVariance)
        End Function

        <System.ComponentModel.Category("ThermalFlywheel"), Description("CycleTime"), System.ComponentModel.DefaultValue(24.0F)>
        Public Property CycleTime() As Single


        <System.ComponentModel.Category("ThermalFlywheel"), Description("AutoVariance"), System.ComponentModel.DefaultValue("10")>
        Public Property AutoVariance() As String

        <System.ComponentModel.Category("ThermalFlywheel"), Description("DryBulbMinimum"), System.ComponentModel.DefaultValue("0")>
        Public Property DryBulbMinimum() As String

        <System.ComponentModel.Category("ThermalFlywheel"), Description("WetBulbMinimum"), System.ComponentModel.DefaultValue("0")>
        Public Property WetBulbMinimum() As String

        <System.ComponentModel.Category("ThermalFlywheel"), Description("DryBulbMaximum"), System.ComponentModel.DefaultValue("0")>
        Public Property DryBulbMaximum() As String

        <System.ComponentModel.Category("ThermalFlywheel"), Description("WetBulbMaximum"), System.ComponentModel.DefaultValue("0")>
        Public Property WetBulbMaximum() As String


        ''' <summary>
        ''' RESETME and CopyToStandard are shown in the grid through YesNoTypeConverter instead of
        ''' the default Boolean converter.
        ''' </summary>
        <Description("RESETME"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RESETME() As Boolean

        <Description("CopyToStandard"), System.ComponentModel.DefaultValue(False), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property CopyToStandard() As Boolean

        <System.ComponentModel.Category("ThermalFlywheel"), Description("WarmestMonth"), System.ComponentModel.DefaultValue(7)>
        Public Property WarmestMonth() As QualaTro.Months
        ''' <summary>
        ''' Each of these four parses its own text property, with the same parse rules as the bounds
        ''' above.
        ''' </summary>
        Public Function WinterDB() As Single
            Return Single.Parse(WinterDryBulb)
        End Function
        Public Function WinterWB() As Single
            Return Single.Parse(WinterWetBulb)
        End Function
        Public Function SummerDB() As Single
            Return Single.Parse(SummerDryBulb)
        End Function
        Public Function SummerWB() As Single
            Return Single.Parse(SummerWetBulb)
        End Function

        <System.ComponentModel.Category("ThermalFlywheel"), Description("WinterDryBulb"), System.ComponentModel.DefaultValue("0")>
        Public Property WinterDryBulb() As String
        <System.ComponentModel.Category("ThermalFlywheel"), Description("WinterWetBulb"), System.ComponentModel.DefaultValue("0")>
        Public Property WinterWetBulb() As String
        <System.ComponentModel.Category("ThermalFlywheel"), Description("SummerDryBulb"), System.ComponentModel.DefaultValue("0")>
        Public Property SummerDryBulb() As String
        <System.ComponentModel.Category("ThermalFlywheel"), Description("SummerWetBulb"), System.ComponentModel.DefaultValue("0")>
        Public Property SummerWetBulb() As String
    End Class
End Namespace
