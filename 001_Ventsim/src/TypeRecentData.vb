''' <summary>
''' Holds a colour index, a text index and a linked flag, and defines equality by those three values
''' rather than by reference.
''' </summary>
Public Class TypeRecentData
    Public colorItem As Integer
    Public textItem As Integer
    Public linked As Boolean

    Public Sub New(colour As Integer, text As Integer, link As Boolean)
        colorItem = colour
        textItem = text
        linked = link
    End Sub


    Public Overrides Function Equals(obj As Object) As Boolean

        ' TryCast yields Nothing for a null argument or one of another type, so Equals returns
        ' False in both cases.
        Dim other As TypeRecentData = TryCast(obj, TypeRecentData)
        ' All three values must match, e.g. (3, 7, True) equals another (3, 7, True) but not (3,
        ' 7, False).
        Return other IsNot Nothing AndAlso other.colorItem = colorItem AndAlso other.textItem = textItem AndAlso other.linked = linked

    End Function

End Class
