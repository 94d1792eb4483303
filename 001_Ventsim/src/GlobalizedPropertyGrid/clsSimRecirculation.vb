' Holds the recirculation settings for airflow simulation, shown under SimulationAirflow. The
' getters return fixed values and the setters keep nothing.
Option Explicit On
Imports System.ComponentModel
Imports System.Math
Imports QualaTro.Types

Namespace GlobalizedPropertyGrid
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimRecirculation
    Inherits GlobalizedObject

    ''' <summary>
    ''' The default is the Integer 500 and the getter returns 0, so the grid marks this row as
    ''' differing from its default.
    ''' </summary>
    <Category("SimulationAirflow")>
    <Description("RecirculatedAirwayLimit")>
    <DefaultValue(500)>
    Public Property RecirculatedAirwayLimit As Integer
        Get
            Return Nothing
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' The String default "1" does not equal the Nothing the getter returns.
    ''' </summary>
    <Category("SimulationAirflow")>
    <Description("RecirculationLimitVolume")>
    <DefaultValue("1")>
    Public Property RecirculationLimitVolume As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property
End Class
End Namespace
