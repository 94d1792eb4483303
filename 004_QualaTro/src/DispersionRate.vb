''' <summary>
''' Custom 0 to ModFast 5, then jumps: Fast 7, VeryFast 10, DevelopmentHeading 11.
''' </summary>
Public Enum DispersionRate
    Custom
    VerySlow
    Slow
    ModSlow
    Moderate
    ModFast
    Fast = 7
    VeryFast = 10
    DevelopmentHeading = 11
End Enum
