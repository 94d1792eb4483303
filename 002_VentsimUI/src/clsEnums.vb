''' <summary>
''' Property value kinds numbered from 0, and property page identifiers numbered from 1 to 8.
''' </summary>
Public Enum PropertyDisplayType

    StringType = 0
    IntegerType = 1
    SingleType = 2
    BooleanType = 3
    CustomCollectionType = 4
    DateTimeType = 5

End Enum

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
