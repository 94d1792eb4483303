' Integer-backed enumerations for directions, grid and unit systems, fan data and fan kinds, heat
' and network error results, airway shapes and obstructions, undo actions, languages, licences and
' editions. Every member has an explicit value, so the integer it converts to is fixed by that
' assignment rather than by its position.
Namespace PublicEnums
Public Enum Direction As Integer
    Custom = 0
    Up = 1
    Down = 2
    Right = 3
    Left = 4
End Enum

Public Enum EnumGridType As Integer
    XYZ = 0
    EastNorth = 1
End Enum

Public Enum FanDataTypes As Integer
    StaticPressure = 0
    TotalPressure = 1
    Efficiency = 2
    Power = 3
    SimPressure = 4
End Enum

Public Enum HeatSimResult As Integer
    AllOK = 0
    TooHot = 1
    TooCold = 2
    TooWet = 3
    TooDry = 4
End Enum

''' <summary>
''' Values are not in declaration order: round is 1 and arched is 2, so conversions go by the
''' assigned numbers. For example, CType(2, TypeDriveShape) gives arched.
''' </summary>
Public Enum TypeDriveShape As Integer
    square = 0
    arched = 2
    round = 1
    shanty = 3
    irregular = 4
    AS_CIRCLE = 5
    AS_WIDEBASE = 6
End Enum

''' <summary>
''' How the obstruction of a wide-base airway takes from its width times height area.
''' </summary>
Public Enum TypeObstruction As Integer
    AO_AREAWIDTH = 0
    AO_AREA = 1
    AO_MAXDEPTH_WIDTH = 2
    AO_MAXDEPTH_AREA = 3
End Enum

Public Enum TypeShockLoss As Integer
    EquivalentLength = 0
    ShockFactor = 1
End Enum

Public Enum TypeView3D As Integer
    perspective = 0
    orthogonal = 1
End Enum

''' <summary>
''' Values run without gaps from none = 0 to invalidSurfaceConnection = 37. A member appended as 38
''' leaves the existing numbers unchanged.
''' </summary>
Public Enum errorEnum As Integer
    none = 0
    noentry = 1
    noexit = 2
    noentryexit = 3
    noentryE = 4
    noexitE = 5
    noentryexitE = 6
    reverse = 7
    duplicate = 8
    zerolength = 9
    badBlock = 10
    badFan = 11
    badFix = 12
    convergence = 13
    tempexceedence = 14
    tempTooLow = 15
    lowflow = 16
    heatProblem = 17
    heatBalance = 18
    heatRock = 19
    overpressure = 20
    overpressurewithFan = 21
    restrictedFix = 22
    overfix = 23
    stoppedfix = 24
    pressureFlowResolve = 25
    stalledfan = 26
    negatedfan = 27
    fanflowreversed = 28
    lowPressureFan = 29
    criticalVelocity = 30
    heatSourceFlow = 31
    invalidStaticCurve = 32
    invalidTotalCurve = 33
    noFanCurve = 34
    recirculation = 35
    binding = 36
    invalidSurfaceConnection = 37
End Enum

''' <summary>
''' Listed in reverse numeric order. TotalMethod is 0, so an unset fanPEnum variable holds
''' TotalMethod.
''' </summary>
Public Enum fanPEnum As Integer
    MixedMethod = 2
    StaticMethod = 1
    TotalMethod = 0
End Enum

Public Enum fanTypes As Integer
    None = 0
    FixedPressure = 1
    NormalFan = 2
    JetFan = 3
    FixedFlow = 4
    RestrictedFlow = 5
End Enum

Public Enum iconTypes As Integer
    none = 0
    fanGoing = 1
    fanStopped = 2
    bbh = 3
    fixq = 4
    fixp = 5
    resist = 6
    smoke = 7
    heat = 8
    findSmoke = 9
End Enum

Public Enum languages As Integer
    English = 0
    Chinese = 1
    Spanish = 2
End Enum

''' <summary>
''' VIEW_ONLY is 0 and is therefore the value of an unassigned licenseTypes variable.
''' </summary>
Public Enum licenseTypes As Integer
    VIEW_ONLY = 0
    EVALUATION = 1
    PENDING = 2
    TRAININGCOURSE = 3
    UNIVERSITY = 4
    GOVERNMENT = 5
    RESEARCH = 6
    RENTAL_3MONTHS = 7
    RENTAL_6MONTHS = 8
    RENTAL_12MONTHS = 9
    FULL_LICENSE = 10
    UNIVERSITYLTD = 11
End Enum

Public Enum undoTypes As Integer
    none = 0
    add = 1
    remove = 2
    modified = 3
End Enum

Public Enum unitnameEnum As Integer
    SI_Metric = 0
    Imperial = 1
End Enum

Public Enum versionTypes As Integer
    VIEWER = 0
    DEMO_STANDARD = 1
    DEMO_ADVANCED = 2
    FULL_STANDARD = 3
    FULL_ADVANCED = 4
End Enum
End Namespace
