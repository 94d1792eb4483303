''' <summary>
''' Declares the dlgFindSmoke class, whose body here defines no members.
''' </summary>
Public Class dlgFindSmoke

End Class
