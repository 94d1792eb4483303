''' <summary>
''' Lists four choices, valued 0 to 3: three distance kinds, then Tonnage.
''' </summary>
Public Enum AdvanceRateSetBy
    DistanceHeading
    DistanceSideWall
    DistanceVertical
    Tonnage
End Enum
