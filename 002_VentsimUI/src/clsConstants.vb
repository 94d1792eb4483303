Imports QualaTro

' ReSharper disable InconsistentNaming
Public Enum TypeSelects
    Airway
    LayerPrimary
    LayerSecondary
    Size
    Resist
    Friction
    Shock
    Fan
    FixedFlow
    Airtype
    Heat
    LooseSingle
    LooseDouble
    Contaminant
    SegmentSameSize
    Segment
    Grouped
    Invert
    Excluded
    connected
    Stage
    Mesh
    Name
    PQ
    messages
    reference
    DataBox
    Options
    Errors
    VentFireEvents
    Rooms
    Doors
    AirwayAttributes
    IrregularAllIn
    IrregularIntersection
    Radon
    TunnelType
    none = -999

End Enum

''' <summary>
''' 4 is skipped. Casting measureMethod to this type would map measureMethod.leastResistance (2)
''' onto freeSplit, because leastResistance is 1 here.
''' </summary>
Public Enum TypePath
    shortestDistance = 0
    leastResistance = 1
    freeSplit = 2
    shortHorizontal = 3
    duct = 5
    EscapeRoutes = 6
    RefugeRoutes = 7
    SurfaceRoutes = 8
    FollowAirflow = 9
End Enum

' ReSharper restore InconsistentNaming
