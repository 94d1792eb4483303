Namespace PublicEnums
''' <summary>
''' No explicit values: FullAirway is 0, and reordering renumbers the members.
''' </summary>
Public Enum TypeMFAirwaySegment
    FullAirway  'Do not subdivide Exclude this Airway at air balance
    FirstSegment
    IconSegment
    FinishSegment
End Enum
End Namespace
