''' <summary>
''' FollowTextPosition is -1, Average 0 is the default, Inlet to Outlet run 1 to 4.
''' </summary>
Public Enum FavouritePosition
    FollowTextPosition = -1
    Average = 0
    Inlet = 1
    MidInlet = 2
    MidOutlet = 3
    Outlet = 4
End Enum
