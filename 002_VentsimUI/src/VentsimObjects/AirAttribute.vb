Namespace Global.VentsimObjects

    ''' <summary>
    ''' Fields declared with Dim in a Structure are Public, so any code can read and set them
    ''' directly.
    ''' </summary>
    Public Structure airAttribute
        Dim name As String
        Dim value As Single
        Dim value2 As Single
        Dim sortOrder As Single
        Dim icon As Byte
        Dim linear As Boolean
    End Structure
End Namespace
