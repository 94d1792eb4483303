Imports QualaTro

' ReSharper disable InconsistentNaming
Public Enum TypeSelects
    ''' <summary>
    ''' Members without explicit values number up from zero in declaration order, so Airway is 0 and
    ''' TunnelType is 36, and inserting or reordering a member shifts every later value.
    ''' </summary>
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
    ''' <summary>
    ''' Set to -999 so it lies outside the 0 to 36 range of the implicit values and never equals any
    ''' other member.
    ''' </summary>
    none = -999

End Enum

' ReSharper restore InconsistentNaming
