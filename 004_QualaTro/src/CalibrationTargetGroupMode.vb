''' <summary>
''' Five grouping modes valued 0 to 4; None is 0 and the default.
''' </summary>
Public Enum CalibrationTargetGroupMode
    None
    Sum
    Average
    LengthAverage
    FlowAverage
End Enum
