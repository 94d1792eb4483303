''' <summary>
''' Fan conditions; every member but flagged takes consecutive values from zero.
''' </summary>
Public Enum typeFanCondition

    OK
    stalled
    negated
    lowpressure
    flagged = &H3E7
End Enum
