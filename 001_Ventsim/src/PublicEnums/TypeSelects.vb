' Selection categories with fixed integers that are not in declared order (Segment 14 comes before
' SegmentSameSize 13); none is -999, so it cannot collide with a real category.
Namespace PublicEnums
Public Enum TypeSelects
    Airway = 0
    Segment = 14
    SegmentSameSize = 13
    LayerPrimary = 1
    LayerSecondary = 2
    Size = 3
    Resist = 4
    Friction = 5
    Shock = 6
    Fan = 7
    Airtype = 8
    Heat = 9
    LooseSingle = 10
    LooseDouble = 11
    Contaminant = 12
    Grouped = 15
    Invert = 16
    Excluded = 17
    connected = 18
    Stage = 19
    Mesh = 20
    Name = 21
    PQ = 22
    messages = 23
    reference = 24
    DataBox = 25
    Options = 26
    Errors = 27
    VentFireEvents = 28
    none = -999
End Enum
End Namespace
