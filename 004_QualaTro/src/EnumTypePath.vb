''' <summary>
''' Four path criteria valued 0 to 3; count is 4, equal to their number.
''' </summary>
Public Enum EnumTypePath
    leastResistance
    leastLoss
    shortestPath
    mostAirflow
    count
End Enum
