' Defines three groups of simulation settings as plain auto-properties that a property grid edits
' through the GlobalizedObject base: airflow, contaminant and annual thermal flywheel. Each
' property has a Category that groups it in the grid, a Description whose text matches the
' property name for most properties, and a DefaultValue. The DefaultValue attribute only drives
' the grid: it decides whether a value is shown as changed and what Reset restores. A property
' initializer or the type's zero value decides what a new instance actually holds. No setter
' checks or converts its value, so numeric settings kept as String are stored exactly as typed.
Imports System.ComponentModel
Imports QualaTro

Namespace GlobalizedPropertyGrid
    ''' <summary>
    ''' The same class-level TypeConverter is applied to all three classes, so a change to
    ''' ConnectStringPropertiesConverter affects each of them.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimAirflow
        Inherits GlobalizedObject
#Region "AirflowDefaults"
        ''' <summary>
        ''' Stored as text, so the grid compares it literally with the string "5000": "5000.0"
        ''' counts as changed. With no initializer, a new instance holds Nothing until assigned.
        ''' </summary>
        <Description("maximumVelocityPressure")>
        <Category("Airflow")>
        <DefaultValue("5000")>
        Public Property maximumVelocityPressure As String

        ''' <summary>
        ''' The default is the Single constant 0.01F; with no initializer a new instance holds 0,
        ''' which the grid shows as differing from the default.
        ''' </summary>
        <DefaultValue(0.01F)>
        <Description("fuseTolerance")>
        <Category("Airflow")>
        Public Property fuseTolerance As Single


        ''' <summary>
        ''' A new instance starts True while the DefaultValue is False, so the grid shows it as
        ''' modified from the start and Reset sets it to False. It has no YesNoTypeConverter, so it
        ''' displays through the standard Boolean converter.
        ''' </summary>
        <Category("Airflow")>
        <Description("autoExclude")>
        <DefaultValue(False)>
        Public Property autoExclude As Boolean = True

        ''' <summary>
        ''' Initializer and DefaultValue are both True, so a fresh instance shows as unchanged.
        ''' </summary>
        <Description("UseNVPressures")>
        <Category("Airflow")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(True)>
        Public Property UseNVPressures As Boolean = True

        ''' <summary>
        ''' The Global.QualaTro prefix resolves from the root namespace. This stops a nested
        ''' namespace of the same name inside VentsimUI from capturing the reference.
        ''' </summary>
        <Description("velocityPressures")>
        <TypeConverter(GetType(GlobalEnumConverter))>
        <Category("Airflow")>
        <DefaultValue(Global.QualaTro.typeVP.overall)>
        Public Property velocityPressures As typeVP


        ''' <summary>
        ''' The 0.0F default matches the zero a new instance holds, so it shows as unchanged until
        ''' edited.
        ''' </summary>
        <Category("Airflow")>
        <Description("fanloss")>
        <DefaultValue(0.0F)>
        Public Property fanloss As Single

        ''' <summary>
        ''' Browsable(True) matches the default visibility of a public property, so removing the
        ''' attribute would not hide it.
        ''' </summary>
        <DefaultValue(True)>
        <Description("MeshFan")>
        <Category("Airflow")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <Browsable(True)>
        Public Property MeshFan As Boolean = True

        <Description("MeshSurface")>
        <Category("Airflow")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <Browsable(True)>
        <DefaultValue(True)>
        Public Property MeshSurface As Boolean = True

        ''' <summary>
        ''' Like autoExclude, a new instance starts True while Reset in the grid sets False.
        ''' </summary>
        <Category("Airflow")>
        <Description("IgnoreMeshSurface")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <Browsable(True)>
        <DefaultValue(False)>
        Public Property IgnoreMeshSurface As Boolean = True

        <Category("Airflow")>
        <Description("ConvergenceLimit")>
        <DefaultValue("50")>
        Public Property ConvergenceLimit As String

        ''' <summary>
        ''' Lower and upper limits share the default "7", so after Reset both hold the same text.
        ''' </summary>
        <Category("Airflow")>
        <Description("WaterSuspensionLowerLimit")>
        <DefaultValue("7")>
        Public Property WaterSuspensionLowerLimit As String

        <Category("Airflow")>
        <Description("WaterSuspensionUpperLimit")>
        <DefaultValue("7")>
        Public Property WaterSuspensionUpperLimit As String

        ''' <summary>
        ''' This and the next two water-suspension switches start True on a new instance but have a
        ''' DefaultValue of False, so each appears changed and Reset turns it off.
        ''' </summary>
        <Category("Airflow")>
        <Description("WaterSuspensionCarryCondensate")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property WaterSuspensionCarryCondensate As Boolean = True


        <Description("WaterSuspensionAdjustDensityForCarriedCondensate")>
        <Category("Airflow")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property WaterSuspensionAdjustDensityForCarriedCondensate As Boolean = True

        <Category("Airflow")>
        <Description("WaterSuspensionChecking")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property WaterSuspensionChecking As Boolean = True

        <Category("Airflow")>
        <Description("WaterSuspensionLength")>
        <DefaultValue("100")>
        Public Property WaterSuspensionLength As String

        <Category("Airflow")>
        <Description("AllowableError")>
        <DefaultValue("0.001")>
        Public Property AllowableError As String

        <Category("Airflow")>
        <Description("MaximumSimulationPressure")>
        <DefaultValue("70000")>
        Public Property MaximumSimulationPressure As String


        <Description("ZeroFlowLimit")>
        <Category("Airflow")>
        <DefaultValue("0.1")>
        Public Property ZeroFlowLimit As String

        <Category("Airflow")>
        <Description("FanReversePFactor")>
        <DefaultValue(0.5F)>
        Public Property FanReversePFactor As Single

        <Description("FanReverseQFactor")>
        <Category("Airflow")>
        <DefaultValue(0.5F)>
        Public Property FanReverseQFactor As Single

        <Description("AutoSimulation")>
        <Category("Airflow")>
        <DefaultValue(True)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        Public Property AutoSimulation As Boolean = True

        ''' <summary>
        ''' An Integer with no initializer holds 0 on a new instance while the grid's default is
        ''' 500, so the count appears changed until set.
        ''' </summary>
        <Category("Airflow")>
        <Description("Iterations")>
        <DefaultValue(500)>
        Public Property Iterations As Integer

        <Category("Airflow")>
        <Description("WarnOnDirectionChange")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property WarnOnDirectionChange As Boolean = True

        <Category("Airflow")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <Description("CompressibleAirflows")>
        <DefaultValue(False)>
        Public Property CompressibleAirflows As Boolean = True

        <Browsable(True)>
        <Description("useGradientSolver")>
        <Category("Airflow")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(True)>
        Public Property useGradientSolver As Boolean = True

        ''' <summary>
        ''' Kept as text, so the grid's default check is string equality: "1E-07" counts as changed
        ''' even though it equals 0.0000001 numerically.
        ''' </summary>
        <Description("MatrixSolverrQTolerance")>
        <Category("Airflow")>
        <DefaultValue("0.0000001")>
        Public Property MatrixSolverrQTolerance As String

        ''' <summary>
        ''' The Description text AdjDensPresetR differs from the property name
        ''' DensityAdjustPresetResistances. Code refers to the property name, and the grid receives
        ''' the Description text.
        ''' </summary>
        <Description("AdjDensPresetR")>
        <Category("Airflow")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property DensityAdjustPresetResistances As Boolean = True


        <Browsable(True)>
        <Description("AdjDensPresetK")>
        <Category("Airflow")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property AdjDensPresetK As Boolean = True

        ''' <summary>
        ''' Without an initializer, a new instance holds the enum's zero value. That matches
        ''' Automatic_Sprung only if that member is zero.
        ''' </summary>
        <Description("ShockLossType")>
        <Category("Airflow")>
        <TypeConverter(GetType(GlobalEnumConverter))>
        <Browsable(True)>
        <DefaultValue(ShockLoss.Automatic_Sprung)>
        Public Property ShockLossType As ShockLoss

        <Description("RecalculateAutomaticShockLosses")>
        <Category("Airflow")>
        <Browsable(True)>
        <DefaultValue(True)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RecalculateAutomaticShockLosses As Boolean = True

        ''' <summary>
        ''' The Description text StrictModeFrictionFactors does not match the property name. False
        ''' is both the start value and the default.
        ''' </summary>
        <Description("StrictModeFrictionFactors")>
        <Category("Airflow")>
        <Browsable(True)>
        <DefaultValue(False)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        Public Property StrictFrictionFactorMode As Boolean

        <Description("StrictModeFixedFlows")>
        <Category("Airflow")>
        <Browsable(True)>
        <DefaultValue(False)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        Public Property StrictModeFixedFlows As Boolean

        ''' <summary>
        ''' Held as text like the other tolerances; the default "2" is compared as a string, not a
        ''' number.
        ''' </summary>
        <Description("AutoRegulatorFlowRateAccuracy")>
        <Category("Airflow")>
        <DefaultValue("2")>
        Public Property AutoRegulatorFlowRateAccuracy As String

        <Description("AutoRegulatorFlowRateMinimumAbsoluteTolerance")>
        <Category("Airflow")>
        <DefaultValue("0.2")>
        Public Property AutoRegulatorFlowRateMinimumAbsoluteTolerance As String

        ''' <summary>
        ''' Has no Category, so the grid places it in its default group rather than with the Airflow
        ''' settings. The same holds for RESETME in the other two classes.
        ''' </summary>
        <Description("RESETME")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property RESETME As Boolean

#End Region
        Public Sub SettingRestore()
        End Sub
        Public Sub SettingSave()
        End Sub
    End Class

    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimContaminant
        Inherits GlobalizedObject

        ''' <summary>
        ''' The 0.0F default matches a new instance's zero value.
        ''' </summary>
        <Description("DecayContaminantHalfLifeSec")>
        <Category("Contaminant")>
        <DefaultValue(0.0F)>
        Public Property DecayContaminantHalfLifeSec As Single

        <Category("Contaminant")>
        <Description("DynamicDiffusion")>
        <DefaultValue("0")>
        Public Property DynamicDiffusion As String

        <Description("ContaminantAmount")>
        <Category("Contaminant")>
        <DefaultValue("0")>
        Public Property ContaminantAmount As String

        <Category("Contaminant")>
        <Description("ContaminantUnit")>
        <DefaultValue("0")>
        Public Property ContaminantUnit As String

        ''' <summary>
        ''' The default is 3600.0F, but a new instance holds 0 because there is no initializer, so
        ''' the grid shows it as changed until assigned.
        ''' </summary>
        <Description("DynamicDispersionTime")>
        <Category("Contaminant")>
        <DefaultValue(3600.0F)>
        Public Property DynamicDispersionTime As Single

        <Description("RESETME")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property RESETME As Boolean
    End Class

    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimFlywheelAnnual
        Inherits GlobalizedObject
        <Description("RESETME")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(False)>
        Public Property RESETME As Boolean


        ''' <summary>
        ''' A new instance holds the Months member with value zero, which the grid compares against
        ''' July.
        ''' </summary>
        <Category("ThermalFlywheel")>
        <Description("WarmestMonth")>
        <TypeConverter(GetType(GlobalEnumConverter))>
        <DefaultValue(Months.July)>
        Public Property WarmestMonth As Months

        ''' <summary>
        ''' The four temperatures are kept as text with default "0" and no initializer, so each
        ''' starts as Nothing rather than "0".
        ''' </summary>
        <DefaultValue("0")>
        <Category("ThermalFlywheel")>
        <Description("WinterDryBulb")>
        Public Property WinterDryBulb As String


        <Category("ThermalFlywheel")>
        <DefaultValue("0")>
        <Description("WinterWetBulb")>
        Public Property WinterWetBulb As String

        <Description("SummerDryBulb")>
        <DefaultValue("0")>
        <Category("ThermalFlywheel")>
        Public Property SummerDryBulb As String

        <DefaultValue("0")>
        <Description("SummerWetBulb")>
        <Category("ThermalFlywheel")>
        Public Property SummerWetBulb As String

        ''' <summary>
        ''' Initializer and DefaultValue agree on True, so a fresh instance shows this switch as
        ''' unchanged.
        ''' </summary>
        <Description("SaveFlywheelDataToFile")>
        <Category("ThermalFlywheel")>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <DefaultValue(True)>
        Public Property SaveFlywheelDataToFile As Boolean = True

    End Class

End Namespace
