
''' <summary>
''' rTypes puts auto at 0 and every other member at a negative value from -1 to -7, with none at -5
''' or -6; tabTypes numbers tabs from noselection 0 to gas 17.
''' </summary>
Public Enum rTypes
    auto = 0
    PQ = -4
    linear = -3
    fixed = -1
    orifice = -2
    regulator = -7
End Enum

Public Enum tabTypes
    noselection = 0
    heat = 1
    resistance = 2
    friction = 3
    shockValue = 4
    primaryLayers = 5
    secondaryLayers = 6
    airTypes = 7
    fanData = 8
    regulatorData = 9
    rockType = 10
    tunnelTypes = 11
    sensor = 12
    leakage = 13
    ductHeatTransfer = 14
    wet = 15
    combustable = 16
    gas = 17
End Enum

