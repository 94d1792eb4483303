''' <summary>
''' The rest of ReferenceText: its place among a layer's elements, the colour of its content, and
''' the text conversion of imported drawing text.
''' </summary>
Partial Public Class ReferenceText
    Inherits ReferenceElement

    Public Property ContentColor As Drawing.Color

    ''' <summary>
    ''' Drawing (DXF) text with its control codes written out: %%d degree, %%p plus-minus, %%c
    ''' diameter, %%% percent, \P a line break.
    ''' </summary>
    Private NotInheritable Class StringFormat
        Public Shared Function ConvertExDataTextFieldsToCurrentValuePrintable(text As String) As String
            If text Is Nothing Then Return Nothing
            Return text.Replace("%%d", "°").Replace("%%D", "°").Replace("%%p", "±").Replace("%%P", "±").Replace("%%c", "Ø").Replace("%%C", "Ø").Replace("%%%", "%").Replace("\P", vbCrLf)
        End Function
    End Class
End Class

''' <summary>
''' A line of a reference layer, drawn in its colour.
''' </summary>
Public Class ReferenceLine
    Inherits ReferenceElement

    Public Property Color As Drawing.Color
End Class
