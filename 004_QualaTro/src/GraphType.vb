''' <summary>
''' Three graph kinds valued 0 to 2; Time is 0 and the default.
''' </summary>
Public Enum GraphType
    Time
    Path
    EscapePath
End Enum
