''' <summary>
''' Contains all of the information regarding a single entry in a networked licensing system.
''' </summary>
''' <remarks></remarks>
<Serializable()>
Public Structure NetworkLicenseInfo
    Public computer As String
    Public validDate As Date
    Public owner As String
    Public loaned As Boolean

    Public Overrides Function ToString() As String
        Return Nothing
    End Function

    ''' <summary>
    ''' This is a Sub on a structure, so it fills only the instance it is called on, and a copy
    ''' leaves the original unchanged.
    ''' </summary>
    Public Sub FromString(ByVal inputString As String)

    End Sub

End Structure
