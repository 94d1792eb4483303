Public Structure mouseHistoryType
    Public Down As TypeMouseStatus
    Public Move As TypeMouseStatus
    Public Up As TypeMouseStatus
End Structure

''' <summary>
''' auto is the only non-negative member; the rest run from -1 to -7, with -5 and -6 absent.
''' </summary>
Public Enum rTypes
    auto = 0
    PQ = -4
    linear = -3
    fixed = -1
    orifice = -2
    regulator = -7
End Enum

''' <summary>
''' noselection is 0, so an unset field reads as no tab.
''' </summary>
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

Public Enum userActionsTypes
    noaction = 0
    view = 1
    add = 2
    delete = 3
    move = 4
    copy = 5
    selectwindow = 6
    rotateview = 7
    panview = 8
    flyview = 9
    edit = 10
    setlevel = 11
    pasteA = 12
    reverse = 13
    measure = 14
    convertLine = 15
    convertAny = 16
    monitor = 17
    selectSection = 18
    placeRefuge = 19
    constructRoom = 20
End Enum
