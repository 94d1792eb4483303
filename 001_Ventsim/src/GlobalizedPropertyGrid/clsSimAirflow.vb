' Collects the airflow simulation options as auto-implemented properties for a property grid
' through the GlobalizedObject base. Every property is in the Airflow category except RESETME.
' Values come in three shapes: Booleans, most of them shown through YesNoTypeConverter; Single and
' Integer numbers; and numeric limits and tolerances kept as String. The attributes only supply
' grouping, description text, converters and the default the grid compares against.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports QualaTro

Namespace GlobalizedPropertyGrid
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimAirflow : Inherits GlobalizedObject

        ''' <summary>
        ''' Numeric limits such as this one are String properties with String defaults, so the grid
        ''' accepts any text here. No conversion or range check happens in this class.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("5000"),
         DescriptionAttribute("maximumVelocityPressure")>
        Public Property maximumVelocityPressure As String

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(0.01F),
         DescriptionAttribute("fuseTolerance")>
        Public Property fuseTolerance As Single

        ''' <summary>
        ''' Unlike most Booleans here, autoExclude has no YesNoTypeConverter, so the grid uses the
        ''' standard Boolean converter for it.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(False),
         DescriptionAttribute("autoExclude")>
        Public Property autoExclude As Boolean

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(True),
         DescriptionAttribute("UseNVPressures"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property UseNVPressures As Boolean

        ''' <summary>
        ''' The type carries the full QualaTro prefix even though that namespace is imported. The
        ''' default is the Integer 0, not a named member of typeVP.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(0),
         DescriptionAttribute("velocityPressures")>
        Public Property velocityPressures As QualaTro.typeVP

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(0.0F),
         DescriptionAttribute("fanloss")>
        Public Property fanloss As Single


        ''' <summary>
        ''' MeshFan and MeshSurface default to True, while IgnoreMeshSurface defaults to False. The
        ''' three are independent properties, and no link between them appears here.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValue(True),
         DescriptionAttribute("MeshFan"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property MeshFan As Boolean

        <CategoryAttribute("Airflow"),
         DefaultValue(True),
         DescriptionAttribute("MeshSurface"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property MeshSurface As Boolean

        <CategoryAttribute("Airflow"), DefaultValue(False), DescriptionAttribute("IgnoreMeshSurface"), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property IgnoreMeshSurface As Boolean

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("50"),
         DescriptionAttribute("ConvergenceLimit")>
        Public Property ConvergenceLimit As String

        ''' <summary>
        ''' WaterSuspensionLowerLimit and WaterSuspensionUpperLimit share the declared default "7",
        ''' so their default lower and upper limits are equal.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("7"),
         DescriptionAttribute("WaterSuspensionLowerLimit")>
        Public Property WaterSuspensionLowerLimit As String

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("7"),
         DescriptionAttribute("WaterSuspensionUpperLimit")>
        Public Property WaterSuspensionUpperLimit As String


        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(False),
         DescriptionAttribute("WaterSuspensionChecking"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property WaterSuspensionChecking As Boolean

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("100"),
         DescriptionAttribute("WaterSuspensionLength")>
        Public Property WaterSuspensionLength As String

        ''' <summary>
        ''' The description string is IgnoreWarnings while the property is named ViewAllWarnings, so
        ''' the grid text and the name code must use differ.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(False),
         DescriptionAttribute("IgnoreWarnings"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property ViewAllWarnings As Boolean

        ''' <summary>
        ''' Defaults such as "0.001" and "0.0000001" are text, so the grid compares against them by
        ''' string equality. For example, "0.0010" counts as changed from "0.001" even though the
        ''' numbers match.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("0.001"),
         DescriptionAttribute("AllowableError")>
        Public Property AllowableError As String

        ''' <summary>
        ''' The "70000" default is also text, so an entry of "7e4" is a different string from the
        ''' default.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("70000"),
         DescriptionAttribute("MaximumSimulationPressure")>
        Public Property MaximumSimulationPressure As String

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("0.1"),
         DescriptionAttribute("ZeroFlowLimit")>
        Public Property ZeroFlowLimit As String

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(0.5F),
         DescriptionAttribute("FanReversePFactor")>
        Public Property FanReversePFactor As Single

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(0.5F),
         DescriptionAttribute("FanReverseQFactor")>
        Public Property FanReverseQFactor As Single

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(True),
         DescriptionAttribute("AutoSimulation"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property AutoSimulation As Boolean

        ''' <summary>
        ''' Iterations is an Integer with default 500, unlike the text-based limits around it, so
        ''' the grid rejects non-numeric entries here.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(500),
         DescriptionAttribute("Iterations")>
        Public Property Iterations As Integer

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(False),
         DescriptionAttribute("WarnOnDirectionChange"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property WarnOnDirectionChange As Boolean

        <CategoryAttribute("Airflow"),
         DefaultValue(False),
         DescriptionAttribute("CompressibleAirflows"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property CompressibleAirflows As Boolean

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(True),
         DescriptionAttribute("useGradientSolver"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property useGradientSolver As Boolean

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute("0.0000001"),
         DescriptionAttribute("MatrixSolverrQTolerance")>
        Public Property MatrixSolverrQTolerance As String

        ''' <summary>
        ''' The property name and its description string (AdjDensPresetR) differ here, while the
        ''' sibling AdjDensPresetK uses its own name for both.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DescriptionAttribute("AdjDensPresetR"),
         TypeConverter(GetType(YesNoTypeConverter)),
         DefaultValue(False)>
        Public Property DensityAdjustPresetResistances As Boolean

        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(False),
         DescriptionAttribute("AdjDensPresetK"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property AdjDensPresetK As Boolean

        ''' <summary>
        ''' ShockLossType declares its default as the Integer 1 rather than as a named ShockLoss
        ''' member.
        ''' </summary>
        <CategoryAttribute("Airflow"),
         DefaultValueAttribute(1),
         DescriptionAttribute("ShockLossType")>
        Public Property ShockLossType As ShockLoss

        <CategoryAttribute("Airflow"),
         DefaultValue(True),
         DescriptionAttribute("RecalculateAutomaticShockLosses"),
         TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RecalculateAutomaticShockLosses As Boolean

        ''' <summary>
        ''' RESETME has no category, so the grid shows it under Misc rather than Airflow.
        ''' </summary>
        <DefaultValue(False), DescriptionAttribute("RESETME"), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RESETME As Boolean

        Public Sub SettingRestore()
        End Sub

        Public Sub SettingSave()
        End Sub

    End Class
End Namespace
