Namespace PublicEnums
Public Enum TypePath
    shortestDistance = 0
    leastResistance = 1
    freeSplit = 2
    shortHorizontal = 3
    ''' <summary>
    ''' The numbers skip 4, so code must not assume the values are contiguous.
    ''' </summary>
    duct = 5

    'pathwayTypes used for these outputs
    EscapeRoutes = 6 'uses only tunnels, stopes and openwork 'noflow also
    RefugeRoutes = 7 'includes routes from refuge to surface
    SurfaceRoutes = 8 'cost not uniform shortestdistance
End Enum
End Namespace
