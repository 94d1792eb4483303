' Holds the mine environment settings that a property grid displays. Each public property carries
' Category, Description and DefaultValue attributes. The grid uses them to group the row, show its
' help text and compare the current value with the default. The getters return fixed values
' (Nothing, or True for the Booleans) and the setters keep nothing, so the members share no state
' and need no call order. The three methods are not properties, so the grid never lists them.
Option Explicit On

Imports System.ComponentModel
Imports System.Math
Imports QualaTro.Types

Namespace GlobalizedPropertyGrid
''' <summary>
''' TypeDescriptor.GetConverter returns ConnectStringPropertiesConverter for this class, so the grid
''' uses it for the whole object in place of the default TypeConverter.
''' </summary>
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimEnvironment
    Inherits GlobalizedObject
    ''' <summary>
    ''' Browsable(False) keeps this row out of the grid, but code can still reach it directly.
    ''' Nothing returned from a Double getter becomes 0.0, which equals DefaultValue(0.0), so a
    ''' default check sees it as unchanged.
    ''' </summary>
    <Browsable(False)>
    <Category("Environment")>
    <Description("baseBarometrickPa")>
    <DefaultValue(0.0)>
    Public Property baseBarometrickPa As Double
        Get
            Return Nothing
        End Get
        Set(value As Double)
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the grid like baseBarometrickPa, and its 0.0 result likewise matches the 0.0
    ''' default.
    ''' </summary>
    <Browsable(False)>
    <Category("Environment")>
    <Description("elevationAboveSealevel")>
    <DefaultValue(0.0)>
    Public Property elevationAboveSealevel As Double
        Get
            Return Nothing
        End Get
        Set(value As Double)
        End Set
    End Property

    ''' <summary>
    ''' Nothing converts to 0 for the Single result, so every caller gets 0.
    ''' </summary>
    Public Function GetSurfaceDensity() As Single
        Return Nothing
    End Function

    ''' <summary>
    ''' The getter yields 0 for a Single, which equals DefaultValue(0.0F), so the grid draws this
    ''' row in normal rather than bold text.
    ''' </summary>
    <Category("Environment")>
    <Description("CurrentYear")>
    <DefaultValue(0.0F)>
    Public Property CurrentYear As Single
        Get
            Return Nothing
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' The default is the string "20", but the getter returns Nothing. Object.Equals("20", Nothing)
    ''' is False, so the grid treats the value as changed and shows it in bold.
    ''' </summary>
    <Category("Environment")>
    <Description("GeothermalGradientDefault")>
    <DefaultValue("20")>
    Public Property GeothermalGradientDefault As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' Like GetSurfaceDensity, this turns Nothing into a Single 0 for every call.
    ''' </summary>
    Public Function getAirwayAge() As Single
        Return Nothing
    End Function
    <Category("Environment")>
    <Description("AirwayAge")>
    <DefaultValue(True)>
    Public Property AirwayAge As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' The grid compares the default 0.1F with the getter's 0. They differ, so the row shows as
    ''' modified and Reset is offered.
    ''' </summary>
    <Category("Environment")>
    <Description("WetnessFractionDefault")>
    <DefaultValue(0.1F)>
    Public Property WetnessFractionDefault As Single
        Get
            Return Nothing
        End Get
        Set(value As Single)
        End Set
    End Property

    <Category("Environment")>
    <Description("RockSpecificHeat")>
    <DefaultValue(True)>
    Public Property RockSpecificHeat As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("Environment")>
    <Description("RockThermalConductivity")>
    <DefaultValue(True)>
    Public Property RockThermalConductivity As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property
    <Category("Environment")>
    <Description("RockDensity_Optional")>
    <DefaultValue(True)>
    Public Property RockDensity As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("Environment")>
    <Description("ThermalDiffusivityDefault")>
    <DefaultValue(True)>
    Public Property ThermalDiffusivityDefault As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("Environment")>
    <Description("SurfaceTempWetBulb")>
    <DefaultValue(True)>
    Public Property SurfaceTempWetBulb As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("Environment")>
    <Description("SurfaceElevation_MineGrid")>
    <DefaultValue(True)>
    Public Property SurfaceElevation_MineGrid As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' This method is Private, so only code inside this class can call it. Its Single result is 0.
    ''' </summary>
    Private Function getSurfaceTemperature() As Single
        Return Nothing
    End Function

    <Category("Environment")>
    <Description("SurfaceRockTemp")>
    <DefaultValue(True)>
    Public Property SurfaceRockTemp As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property
    <Category("Environment")>
    <Description("CompressibleAirDensity")>
    <DefaultValue(False)>
    Public Property CompressibleAirDensity As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property
    <Category("Environment")>
    <Description("StandardAirDensity")>
    <DefaultValue(False)>
    Public Property StandardAirDensity As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    <Category("Environment")>
    <Description("SurfaceTempDryBulb")>
    <DefaultValue(True)>
    Public Property SurfaceTempDryBulb As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' YesNoTypeConverter replaces the standard Boolean converter for showing and editing this row.
    ''' The getter's fixed True equals DefaultValue(True), so the row reads as unchanged whatever
    ''' was assigned.
    ''' </summary>
    <Category("Environment")>
    <Description("SurfaceTempAdjust")>
    <DefaultValue(True)>
    <TypeConverter(GetType(YesNoTypeConverter))>
    Public Property SurfaceTempAdjust As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    <Category("Environment")>
    <Description("SurfaceElevationSeaLevel")>
    <DefaultValue(True)>
    Public Property SurfaceElevationSeaLevel As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property

    <Category("Environment")>
    <Description("SurfaceAtmosphericLapseRate")>
    <DefaultValue(True)>
    Public Property SurfaceAtmosphericLapseRate As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property

    <Category("Environment")>
    <Description("SurfacePressureBarometric")>
    <DefaultValue(True)>
    Public Property SurfacePressureBarometric As String
        Get
            Return Nothing
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' With no Category attribute, PropertyGrid files this row under its default Misc group. The
    ''' getter's True never equals DefaultValue(False), so the row is always shown as changed.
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
End Class
End Namespace
