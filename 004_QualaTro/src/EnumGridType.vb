''' <summary>
''' Two grid types: XYZ is 0 and the default, EastNorth is 1.
''' </summary>
Public Enum EnumGridType
    XYZ
    EastNorth
End Enum
