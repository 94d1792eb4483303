' Shared integer-backed enums for path choices, screen modes, drawing element flags, gases, fans,
' locks, video export and units. Most set explicit values, some with gaps or negative numbers, so
' stored or compared integers must match these literals rather than declaration position.
Namespace PublicEnums
Public Enum EnumTypePath
    leastResistance = 0
    leastLoss = 1
    shortestPath = 2
    mostAirflow = 3
    ''' <summary>
    ''' count equals the number of members before it (0 to 3), so it can serve as a loop bound or
    ''' array size for the path kinds.
    ''' </summary>
    count = 4
End Enum

''' <summary>
''' Numbering starts at 1, so the default value 0 of an unset variable matches no named mode.
''' </summary>
Public Enum ScreenModeType
    zoom = 1
    add = 2
    move = 3
    delete = 4
    insert = 5
    center = 6
    selectorAirways = 7
    track = 8
    reverse = 9
    fly = 10
    duplicate = 11
    setLevel = 12
    edit = 13
    smoke = 14
    cloneAttributes = 15
    pasteAttributes = 16
    smokeFind = 17
    freshFind = 18
    block = 19
    measure = 20
    convertLine = 21
    convertAny = 22
    movereference = 23
    moveReferenceRotate = 24
    moveReferenceScaler = 25
    monitor = 26
    fan = 27
    text = 28
    section = 29
    moveTexture = 30
    moveTextureRotateScale = 31
    placeRefuge = 32
    pan = 33
    constructRoom = 34
    constructDoor = 35
End Enum

Public Enum TypeDXFElement
    WireSolids = 0
    Solids = 1
    WireLine = 2
    ''' <summary>
    ''' Flagged kinds are negative, so a sign test separates them from the plain kinds 0 to 2;
    ''' MarkForDeletion sits far below all of them.
    ''' </summary>
    FlaggedSolid = -1
    FlaggedWireSolid = -2
    FlaggedWireLine = -3
    MarkForDeletion = -9999
End Enum

Public Enum aCodes
    regCode = 0
    available = 1
    username = 2
    machinename = 3
    datename = 4
End Enum

Public Enum alarmSounds
    none = 0
    buzz = 5
    alarm = 6
    warn = 7
End Enum

Public Enum axisDirection
    normal = -1
    reversed = 1
End Enum

Public Enum enumSQLActions
    UPDATE = 0
    UPLOAD = 1
    DOWNLOAD = 2
    SCHEMA = 3
    ALTER = 4
    GETCOLUMNS = 5
End Enum

Public Enum fanConfig
    parallel = 0
    series = 1
End Enum

Public Enum fanPressureCurve
    staticCurve = 0
    totalCurve = 1
End Enum

Public Enum gasNames
    O2 = 0
    CO2 = 1
    N2 = 2
    CO = 3
    NO = 4
    NO2 = 5
    NOx = 6
    SO2 = 7
    CH4 = 8
    H2S = 9
    NH3 = 10
    RAD = 11
    HCN = 12
    DPM = 13
    SIL = 14
    DUST = 15
    SMOKE = 16
End Enum

Public Enum licenseLock
    byComputer = 0
    byName = 1
End Enum

Public Enum locks
    canReadWrite = 0
    canReadOnly = 1
    isLocked = 2
End Enum

Public Enum mouseProgressTypes
    start = 1
    moving = 2
    ''' <summary>
    ''' finished is 0, so an unset mouseProgressTypes variable reads as finished.
    ''' </summary>
    finished = 0
End Enum

Public Enum typeFanCondition
    OK = 0
    stalled = 1
    negated = 2
    lowpressure = 3
    flagged = 999
End Enum

Public Enum typeVideoFormat
    WMV = 0
    MPG = 1
    MP4 = 2
    H264 = 3
    MOV = 5
    FLV = 6
End Enum

Public Enum typeVideoQuality
    ''' <summary>
    ''' Values grow as the named quality drops, from 0 for Very_High to 100 for Very_Low.
    ''' </summary>
    Very_High = 0
    High = 2
    Medium_High = 5
    Balanced = 10
    Medium_Low = 20
    Low = 50
    Very_Low = 100
End Enum

Public Enum typeVideoSize
    H640x400 = 0
    H720x480 = 1
    H720x576 = 2
    H1280x720 = 3
    H1920x1080 = 4
End Enum

Public Enum unitnameMenuEnum
    Auto = 0
    SI_Metric = 1
    Imperial = 2
End Enum
End Namespace
