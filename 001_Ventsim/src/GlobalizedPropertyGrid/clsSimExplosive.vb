' Holds the contaminant settings for explosive simulation as grid rows. The grid reads each row's
' Category, Description and DefaultValue, and no value is kept between calls.
Option Explicit On
Imports System.ComponentModel
Imports System.Math
Imports QualaTro.Types

Namespace GlobalizedPropertyGrid
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimExplosive
    Inherits GlobalizedObject

    ''' <summary>
    ''' The getter gives 0 for this Single while the default is 0.015, so the grid marks the row as
    ''' differing from its default.
    ''' </summary>
    <Category("SimulationContaminants")>
    <Description("ContaminantYieldRatio")>
    <DefaultValue(0.015F)>
    Public Property ContaminantYieldRatio As Single
        Get
            Return Nothing
        End Get
        Set(value As Single)
        End Set
    End Property

    <Category("SimulationContaminants")>
    <Description("ContaminantDensity")>
    <DefaultValue("1.2")>
    Public Property ContaminantDensity As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' No Category, so this row sits in Misc. Its fixed True differs from the False default.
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
