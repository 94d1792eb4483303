''' <summary>
''' Display text by key, from the program's string table. A key the table does not hold is given
''' back as it is.
''' </summary>
Public NotInheritable Class ReferenceHelper

    Public Shared Function Item(ByVal key As String) As String
        Dim text As String = QualaTro.My.Resources.ResourceManager.GetString(key)
        If text Is Nothing Then Return key
        Return text
    End Function

End Class
