''' <summary>
''' Route kinds a path search can follow, each numbered explicitly.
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
