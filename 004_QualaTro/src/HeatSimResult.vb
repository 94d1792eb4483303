''' <summary>
''' AllOK is 0 and the default; five other outcomes follow, valued 1 to 5.
''' </summary>
Public Enum HeatSimResult
    AllOK
    TooHot
    TooCold
    TooWet
    TooDry
    AO_ENTHALPYFORMOISTURE
End Enum
