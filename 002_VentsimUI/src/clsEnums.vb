''' <summary>
''' flagged breaks the 0 to 3 run of the other members. A member added after it would continue
''' from flagged's value, not from 4.
''' </summary>
Public Enum typeFanCondition

    OK
    stalled
    negated
    lowpressure
    flagged = &H3E7
End Enum

Public Enum PropertyDisplayType

    StringType = 0
    IntegerType = 1
    SingleType = 2
    BooleanType = 3
    CustomCollectionType = 4
    DateTimeType = 5

End Enum

''' <summary>
''' Starts at 1, so a default of 0 names no page.
''' </summary>
Public Enum PropertyPageId

    Airway = 1
    Contamination = 2
    Fan = 3
    Fire = 4
    Gas = 5
    Heat = 6
    Info = 7
    Radon = 8

End Enum
