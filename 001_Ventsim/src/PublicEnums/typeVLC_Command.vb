' Three command codes with implicit values 0, 1 and 2, in declared order.
Namespace PublicEnums
Public Enum typeVLC_Command
    GetLayers
    GetGraphics
    SaveGraphics
End Enum
End Namespace
