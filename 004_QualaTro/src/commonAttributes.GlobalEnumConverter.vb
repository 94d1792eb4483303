' An EnumConverter whose constructor passes the given enum type on to the base converter, which
' needs that type to know the enum's values; its overrides take the same context, culture and
' value arguments as the base methods.
Imports System.ComponentModel

Public Class GlobalEnumConverter : Inherits EnumConverter
    Public Sub New(ByVal type As System.Type)
        MyBase.New(type)
    End Sub

    Private Function globalResources(cult As System.Globalization.CultureInfo) As Dictionary(Of String, Object)
        Return Nothing
    End Function

    Public Overrides Function ConvertFrom(context As System.ComponentModel.ITypeDescriptorContext, culture As System.Globalization.CultureInfo, value As Object) As Object
        Return Nothing
    End Function

    Public Overrides Function ConvertTo(ByVal context As ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
        Return Nothing
    End Function

End Class
