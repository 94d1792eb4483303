' Holds the radon simulation settings shown under the Radon category. The getters return fixed
' values and the setters keep nothing.
Option Explicit On
Imports System.ComponentModel
Imports System.Math
Imports QualaTro.Types

Namespace GlobalizedPropertyGrid
<TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimRadon
    Inherits GlobalizedObject

    ''' <summary>
    ''' The default is the Integer 2040 and the getter returns 0, so Object.Equals fails and the row
    ''' shows as changed.
    ''' </summary>
    <Category("Radon")>
    <Description("WorkHoursinYear")>
    <DefaultValue(2040)>
    Public Property WorkHoursinYear As Integer
        Get
            Return Nothing
        End Get
        Set(value As Integer)
        End Set
    End Property


    <Category("Radon")>
    <Description("AllowableError")>
    <DefaultValue("0.003")>
    Public Property AllowableError As String
        Get
            Return Nothing
        End Get
        Set(value As String)
        End Set
    End Property
End Class
End Namespace
