''' <summary>
''' Four arrow colour sources; FollowAirwayColour is 0, so it is the default.
''' </summary>
Public Enum ArrowColourSetting
    FollowAirwayColour
    UseAirType
    UsePrimaryLayer
    UseSecondaryLayer
End Enum
