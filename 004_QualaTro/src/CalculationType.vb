''' <summary>
''' Sum starts at 1, so 0 matches no member; AverageFlowLength is 8.
''' </summary>
Public Enum CalculationType
    Sum = 1
    Average
    Minimum
    Maximum
    ShowAll
    AverageFlow
    AverageLength
    AverageFlowLength
End Enum
