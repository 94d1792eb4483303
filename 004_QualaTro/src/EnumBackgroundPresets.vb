''' <summary>
''' ChooseColourPreset is zero, so it is the default value.
''' </summary>
Public Enum EnumBackgroundPresets
    ChooseColourPreset
    DefaultColour
    ClassicVentsim
    LighterBlue
    DarkerBlue
    ''' <summary>
    ''' The preset that clsBackground.ResetCommonVariables restores.
    ''' </summary>
    BlackGround
End Enum
