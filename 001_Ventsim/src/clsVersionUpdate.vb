''' <summary>
''' Shared routines that look up updates by date, show update text from a string array and update
''' named files, plus an instance VersionChecker whose optional flag suppresses messages.
''' </summary>
Public Class clsVersionUpdate

    Public Shared Function GetLatestFileUpdate(mDate As Date) As String

    End Function
    Public Shared Sub ShowUpdateInfo(x() As String, Optional updateOptionsBypass As Boolean = False, Optional title As String = "")

    End Sub
    Public Shared Sub QuickUpdateFile(filename As String)

    End Sub

    Public Shared Sub UpdateFile(fileName As String)

    End Sub
    Public Function VersionChecker(Optional noMessage As Boolean = False) As Boolean

     End Function
End Class
