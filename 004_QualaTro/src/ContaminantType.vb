''' <summary>
''' Values run 0 to 2, then LogarithmicDecay jumps to 4, leaving 3 unnamed.
''' </summary>
Public Enum ContaminantType
    SteadyState
    FixedRate
    LinearDecay
    LogarithmicDecay = 4
End Enum
