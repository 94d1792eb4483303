' Enum converter for property grids that hands its enum type to the base EnumConverter and
' overrides conversion to and from other types, taking a culture argument alongside the descriptor
' context.
Imports System.ComponentModel
Imports System.Globalization

Namespace GlobalizedPropertyGrid
Public Class GlobalEnumConverter : Inherits EnumConverter

    ''' <summary>
    ''' EnumConverter keeps this type for its own lookups of enum members and values.
    ''' </summary>
    Public Sub New(ByVal type As Type)
        MyBase.New(type)
    End Sub

    Private Function BuildList(ByVal culture As CultureInfo) As Dictionary(Of String, Object)
        Return Nothing
    End Function

    Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
        Return Nothing
    End Function

    Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
        Return Nothing
    End Function


End Class
End Namespace
