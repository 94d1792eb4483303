Imports Ventsim.PublicEnums.unitnameEnum
Imports Ventsim.PublicEnums.EnumGridType
Imports Ventsim.PublicEnums.languages
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.Web.Services.Protocols
Imports System.ComponentModel.Design
Imports Ventsim.PublicEnums
Imports Ventsim.GlobalizedPropertyGrid

''' <summary>
''' Maps enum values to their member names and back, rebuilding the name-to-value dictionary from
''' the enum on every conversion.
''' </summary>
Public Class GlobalEnumConverter
    Inherits EnumConverter
    Public Sub New(ByVal type As Type)
        MyBase.New(type)
    End Sub

    Private Function GetEnumValues(ByVal crinfo As System.Globalization.CultureInfo) As Dictionary(Of String, Object)
        Dim values As New Dictionary(Of String, Object)
        For Each enumValue As Object In [Enum].GetValues(EnumType)
            ' Members that share one value give the same ToString name, so the indexer overwrites
            ' the entry where Add would throw, leaving one entry.
            values(enumValue.ToString) = enumValue
        Next
        Return values
    End Function

    Public Overloads Overrides Function ConvertFrom( _
    ByVal context As ITypeDescriptorContext, _
    ByVal culture As CultureInfo, ByVal value As Object) As Object
        Dim values = GetEnumValues(CultureInfo.CurrentCulture())
        For Each de As KeyValuePair(Of String, Object) In values
            ' String.Equals(Object) matches only a String with exactly the same case-sensitive
            ' characters, so any other input falls through unchanged.
            If de.Key.Equals(value) Then
                Return de.Value
            End If
        Next
        Return value
    End Function

    Public Overloads Overrides Function ConvertTo( _
    ByVal context As ITypeDescriptorContext, _
    ByVal culture As Globalization.CultureInfo, ByVal value As Object, _
    ByVal destinationType As Type) As Object

        Dim values = GetEnumValues(CultureInfo.CurrentCulture())
        ' Nothing, or a value whose text is empty, is handed back without a lookup.
        If value Is Nothing OrElse value.ToString.Length = 0 Then
            Return value
        Else
            For Each de As KeyValuePair(Of String, Object) In values
                ' A boxed enum equals only a value of the same enum type, so an Integer input
                ' finds no name and is returned as it came.
                If de.Value.Equals(value) Then
                    Return de.Key
                End If
            Next
        End If
        Return value
    End Function
End Class
