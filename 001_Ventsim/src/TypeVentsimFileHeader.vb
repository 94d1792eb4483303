Imports SharpDX

''' <summary>
''' Public fields copied by value; changing a copied header leaves the source unchanged.
''' </summary>
<Serializable> Public Structure TypeVentsimFileHeader
    'Doesn't need to be specific group, as all saved in ventsim file
    Public ProtectionKey As Integer
    Public Magic As String

    Public minStoredVersion As String
    Public uniqueRefHi As Integer
    Public isSpecial As Boolean

    Public Dim4mzDownload As String


    Public Item As String
    Public Value As String

    Friend Function GetOffset() As Vector3
        Return New Vector3()
    End Function

End Structure
