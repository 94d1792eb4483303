''' <summary>
''' None is 0 and the default; five data kinds follow, valued 1 to 5.
''' </summary>
Public Enum FanDataTypes
    None
    StaticPressure
    TotalPressure
    Efficiency
    Power
    SimPressure
End Enum
