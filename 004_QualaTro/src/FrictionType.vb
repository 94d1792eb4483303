''' <summary>
''' Auto is 0 and the default; Custom is -1, Nil -2, separator -99.
''' </summary>
Public Enum FrictionType
    Auto = 0
    Custom = -1
    Nil = -2
    separator = -99
End Enum
