' Holds the two gas simulation settings shown in the grid under the Gas category. The getters
' return fixed values and the setters keep nothing.
Option Explicit On
Imports System.ComponentModel
Imports System.Math
Imports QualaTro.Types

Namespace GlobalizedPropertyGrid
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimGas
    Inherits GlobalizedObject


    ''' <summary>
    ''' The fixed True from the getter is not the False default, so the grid bolds this row.
    ''' </summary>
    <Category("Gas")>
    <TypeConverter(GetType(YesNoTypeConverter))>
    <Description("UseGasDensities")>
    <DefaultValue(False)>
    Public Property UseGasDensities As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    <Category("Gas")>
    <Description("DynamicDiffusion")>
    <DefaultValue("0")>
    Public Property DynamicDiffusion As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property
End Class
End Namespace
