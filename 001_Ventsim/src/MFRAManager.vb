''' <summary>
''' Holds RARoomList, a public list of MFRAObjects; ReturnRAforAirway always returns Nothing
''' whatever index it gets, ToString always returns an empty string, and both string-taking subs
''' leave all state unchanged.
''' </summary>
Public Class MFRAManager
    Public RARoomList As List(Of MFRAObjects)

    Public Sub AddSingleRAFromString(ByVal sourceString As String, Optional ByVal seperator As String = ",")

    End Sub

    Public Function ReturnRAforAirway(ByRef AirwayIndex As Integer) As MFRAObjects


        Return Nothing
    End Function

    Public Sub ReadSavedRAs(ByVal TextListOfRAs As String, Optional ByVal seperator As String = ",")

    End Sub

    Public Overrides Function ToString() As String

        Dim strList As String = ""
        Return strList

    End Function


End Class
