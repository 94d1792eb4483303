' Holds the heat simulation settings for the property grid. Most rows sit in SimulationHeat, one
' sits in SimulationEnvironment and RESETME sits in Misc. The grid compares each getter result
' with the row's DefaultValue to decide bold text and Reset. The getters return fixed values and
' the setters keep nothing, so the members share no state.
Option Explicit On
Imports System.ComponentModel
Imports System.Math
Imports QualaTro.Types

Namespace GlobalizedPropertyGrid
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimHeat
    Inherits GlobalizedObject

    ''' <summary>
    ''' Its category differs from the rest of the class, so the grid shows this row in its own
    ''' group. The getter's Single 0 differs from the 0.5 default.
    ''' </summary>
    <Category("SimulationEnvironment")>
    <Description("HeatTransferFactor")>
    <DefaultValue(0.5F)>
    Public Property HeatTransferFactor As Single
        Get
            Return Nothing
        End Get
        Set(value As Single)

        End Set
    End Property

    <Category("SimulationHeat")>
    <Description("HeatDivisionsMin")>
    <DefaultValue(True)>
    Public Property HeatDivisionsMin As Integer
        Get
            Return Nothing
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' Default 1.0 against a getter result of 0, so the row shows as changed.
    ''' </summary>
    <Category("SimulationHeat")>
    <Description("DieselLoadFactor")>
    <DefaultValue(1.0F)>
    Public Property DieselLoadFactor As Single
        Get
            Return Nothing
        End Get
        Set(value As Single)
        End Set
    End Property

    <Category("SimulationHeat")>
    <Description("HeatSegmentLength")>
    <DefaultValue(True)>
    Public Property HeatSegmentLength As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' The Integer getter returns 0 and the default is 1, so the grid treats the row as changed.
    ''' </summary>
    <Category("SimulationHeat")>
    <Description("MultiHeatIterations")>
    <DefaultValue(1)>
    Public Property MultiHeatIterations As Integer
        Get
            Return Nothing
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' Default 4.0 versus the 0 that Nothing becomes, so this row is also bold.
    ''' </summary>
    <Category("SimulationHeat")>
    <Description("RefrigerationCOP")>
    <DefaultValue(4.0F)>
    Public Property RefrigerationCOP As Single
        Get
            Return Nothing
        End Get
        Set(value As Single)

        End Set
    End Property

    ''' <summary>
    ''' The String default "0.35" is compared with Nothing and does not match.
    ''' </summary>
    <Category("SimulationHeat")>
    <Description("DieselEfficiency")>
    <DefaultValue("0.35")>
    Public Property DieselEfficiency As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("SimulationHeat")>
    <Description("WaterToDieselRatio")>
    <DefaultValue(True)>
    Public Property WaterToDieselRatio As Single
        Get
            Return Nothing
        End Get
        Set(value As Single)
        End Set
    End Property

    <Category("SimulationHeat")>
    <Description("TemperatureLimit")>
    <DefaultValue(True)>
    Public Property TemperatureLimit As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("SimulationHeat")>
    <Description("MassFlowLimit")>
    <DefaultValue(True)>
    Public Property MassFlowLimit As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("SimulationHeat")>
    <Description("HeatIterations")>
    <DefaultValue(True)>
    Public Property HeatIterations As Single
        Get
            Return Nothing
        End Get
        Set(value As Single)
        End Set
    End Property

    <Category("SimulationHeat")>
    <Description("TemperatureAccuracy")>
    <DefaultValue(True)>
    Public Property TemperatureAccuracy As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("SimulationHeat")>
    <Description("MaximumHeatInput")>
    <DefaultValue(True)>
    Public Property MaximumHeatInput As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Without a Category it falls into Misc. The getter's True never matches the False default.
    ''' </summary>
    <Description("RESETME")>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <DefaultValue(False)>
    Public Property RESETME As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Shown through YesNoTypeConverter. The getter's True equals the True default, so the row
    ''' never appears modified.
    ''' </summary>
    <Category("SimulationHeat")>
    <Description("includeDuctAirwayHeatTransfer")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    Public Property includeDuctAirwayHeatTransfer As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Same converter and the same True-against-True comparison as includeDuctAirwayHeatTransfer.
    ''' </summary>
    <Category("SimulationHeat")>
    <Description("includeWaterwayToAirwayHeatTransfer")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    Public Property includeWaterwayToAirwayHeatTransfer As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' The default is the Integer 20 and the getter gives 0, so the row is bolded.
    ''' </summary>
    <Category("SimulationHeat")>
    <Description("noOfHeatSensitivityTrials")>
    <DefaultValue(20)>
    Public Property noOfHeatSensitivityTrials As Integer
        Get
            Return Nothing
        End Get
        Set(value As Integer)
        End Set
    End Property
End Class
End Namespace
