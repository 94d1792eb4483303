''' <summary>
''' none is 0 and the default; Unknown is 5, the highest value.
''' </summary>
Public Enum Highlighted
    none
    fixed
    heating
    cooling
    Different
    Unknown
End Enum
