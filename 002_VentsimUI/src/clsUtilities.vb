' Declares shared enumerations and value-type structures and no methods, so everything here is
' data. Enums without explicit values number their members from 0 in declaration order, and where
' a member is given an explicit value, the members after it count on from that value. Every
' structure is a value type, so assigning or passing one by value copies all of its fields, and
' fields declared with Dim inside a Structure are Public. Inserting or reordering enum members
' changes the numbers of every later member, which matters wherever those numbers are stored or
' compared.
Imports QualaTro
Imports DevExpress.XtraEditors
Imports VentsimConnect

''' <summary>
''' Numbered 0 to 12 in order, from Reset as 0 to Elapsedx1000 as 12; Stop is bracketed because it
''' is a Visual Basic keyword, and callers still write DirectXTimer.Stop.
''' </summary>
Public Enum DirectXTimer
    Reset
    Start
    [Stop]
    Advance
    GetAbsoluteTime
    GetApplicationTime
    GetElapsedTime
    GetElapsedTime2
    Reset_Elapsed
    Elapsed
    TickCount
    TickCountPerSec
    Elapsedx1000
End Enum

''' <summary>
''' A default instance has name Nothing, value 0 and flag False.
''' </summary>
Public Structure TypeStringValues

    Public name As String
    Public value As Single
    Public flag As Boolean

End Structure

''' <summary>
''' normal is 0, so an unassigned variable of this type reads as normal.
''' </summary>
Public Enum enumMeshTypes
    normal
    fixed
    blocked
End Enum

Public Structure mouseHistoryType
    Dim Down As TypeMouseStatus
    Dim Move As TypeMouseStatus
    Dim Up As TypeMouseStatus
End Structure

''' <summary>
''' Starts at zoom = 1, so add is 2, move is 3, and the last member setElevation is 44. No member is
''' 0, so a default-initialised ScreenModeType variable holds a value that matches none of the
''' names.
''' </summary>
Public Enum ScreenModeType
    zoom = 1
    add
    move
    delete
    insert
    center
    selectorAirways
    track
    reverse
    fly
    duplicate
    setToLevel
    edit
    smoke
    cloneAttributes
    pasteAttributes
    smokeFind
    freshFind
    block
    measure
    convertLine
    convertAny
    movereference
    moveReferenceRotate
    moveReferenceScaler
    monitor
    fan
    text
    section
    moveTexture
    moveTextureRotateScale
    placeRefuge
    pan
    constructRoom
    constructDoor
    constructRoomOrthogonal
    constructRoomRectangular
    openCloseDoor
    constructRoomSemiOrthogonal
    fire
    convertFloor
    flywheelResults
    dustProfileResults
    setElevation
End Enum

''' <summary>
''' DefaultView is 0 and therefore also the value of an unassigned variable; Custom is 6.
''' </summary>
Public Enum ScreenSetType
    DefaultView
    TopView
    FrontView
    isoView
    EWView
    NSView
    Custom
End Enum

''' <summary>
''' Explicit values 1 to 4, so 0 names no move type.
''' </summary>
Public Enum MoveTypes
    singlenode = 1
    multinode = 2
    singlebranch = 3
    multibranch = 4
End Enum

''' <summary>
''' none is 0, buzz is set to 5, and alarm and warn follow as 6 and 7, leaving 1 to 4 unnamed.
''' </summary>
Public Enum alarmSounds
    none
    buzz = 5
    alarm
    warn
End Enum

''' <summary>
''' Numbered 0 to 3 with unselected first, so a new variable starts as unselected.
''' </summary>
Public Enum status
    unselected
    border
    seleted
    used
End Enum

Public Enum sizeRelation

    Inside
    Crossing
    OutSide

End Enum

''' <summary>
''' FullAirway is 0 and is the default; FinishSegment is 3.
''' </summary>
Public Enum TypeMFAirwaySegment
    FullAirway
    FirstSegment
    IconSegment
    FinishSegment
End Enum

''' <summary>
''' In a new instance both String fields are Nothing and both Boolean fields are False.
''' </summary>
Public Structure TypeFlags

    Dim propertiesLoaded As Boolean
    Dim roomEditBoxState As String
    Dim doorEditBoxState As String
    Dim errorLoad As Boolean

End Structure

Public Enum msgBoxSize
    Small
    Medium
    Large
End Enum

''' <summary>
''' Marked Serializable so it can be serialized together with its Point; a default instance has
''' point (0, 0) and isInvalid False.
''' </summary>
<Serializable>
Public Structure CheckPointStructure
    Dim point As Point
    Dim isInvalid As Boolean
End Structure

''' <summary>
''' Numbered 0 to 4, so H640x400 is the default value.
''' </summary>
Public Enum typeVideoSize

    H640x400
    H720x480
    H720x576
    H1280x720
    H1920x1080

End Enum

''' <summary>
''' WMV through H264 take 0 to 3, MOV is set to 5 and FLV follows as 6, so casting 4 gives a value
''' with no name.
''' </summary>
Public Enum typeVideoFormat

    WMV
    MPG
    MP4
    H264
    MOV = 5
    FLV

End Enum

''' <summary>
''' Values are explicit and uneven, from Very_High = 0 to Very_Low = 100, so members cannot be
''' stepped through by adding 1, and only Very_High matches the default value 0.
''' </summary>
Public Enum typeVideoQuality

    Very_High = 0
    High = 2
    Medium_High = 5
    Balanced = 10
    Medium_Low = 20
    Low = 50
    Very_Low = 100

End Enum

''' <summary>
''' None is set to -1 so that Topic, Title and Comment stay 0, 1 and 2; an unassigned variable is
''' therefore Topic, not None.
''' </summary>
Public Enum FontFormat

    None = -1
    Topic = 0
    Title = 1
    Comment = 2

End Enum

''' <summary>
''' A default instance has index 0 and resistance 0.
''' </summary>
Public Structure meshStructure

    Dim index As Integer
    Dim resistance As Single

End Structure

''' <summary>
''' Numbered crop 0 to move 4. add, delete and move share names with ScreenModeType but not all
''' values: add is 2 in both, while move is 4 here and 3 there, and delete is 3 here and 4 there, so
''' converting between the two by number mismatches.
''' </summary>
Public Enum typeEditMode

    crop
    region
    add
    delete
    move

End Enum

Public Structure indexTextStructure

    Dim index As Integer
    Dim text As String
    Dim multiItems As Integer

End Structure

Public Enum typePrintingType
    image
    vector
End Enum

''' <summary>
''' canReadWrite is 0 and so is what an unassigned variable holds; isLocked is 2.
''' </summary>
Public Enum locks
    canReadWrite
    canReadOnly
    isLocked
End Enum

''' <summary>
''' A new instance has every String Nothing, every Boolean False and SimulateOptions 0, so each
''' option reads as off until set.
''' </summary>
Public Structure typeSensorCommands
    Dim InputFile As String
    Dim FullOutputFile As String
    Dim ScriptFile As String
    Dim FullOutput As Boolean
    Dim SimulateOptions As Integer
    Dim simAir As Boolean
    Dim simHeat As Boolean
    Dim simGas As Boolean
    Dim simContaminant As Boolean
    Dim simDynamic As Boolean
    Dim simFire As Boolean
    Dim MiniTextOutput As Boolean
    Dim textMiniFile As String
    Dim commandLineActivated As Boolean
    Dim updateSensors As Boolean
    Dim gradientSolverOff As Boolean
    Dim multiProcessorOff As Boolean
End Structure

''' <summary>
''' A default instance has flyFlag False and both Single values 0.
''' </summary>
Public Structure flightVelocityType
    Dim flyFlag As Boolean
    Dim flyVelocity As Single
    Dim flyTilt As Single
End Structure

''' <summary>
''' Numbered 0 to 9, direct first and FollowAirflow last, so direct is the default.
''' </summary>
Public Enum measureMethod
    direct
    shortestPathAny
    leastResistance
    freeSplit
    shortestPathHorizontal
    shortestPathDuct
    escapeRouteSingle
    escapeRouteAll
    NewActivityTrack
    FollowAirflow
End Enum

''' <summary>
''' dragging is 0 and the default; clicking is 1.
''' </summary>
Public Enum measuringType
    dragging
    clicking
End Enum

''' <summary>
''' Auto is 0, so an unassigned variable reads as Auto.
''' </summary>
Public Enum unitnameMenuEnum
    Auto
    SI_Metric
    Imperial
End Enum

''' <summary>
''' Explicit values 1 to 3, so 0 names no import mode.
''' </summary>
Public Enum ImportReferenceBy
    Names = 1
    Colors = 2
    MergeAll = 3
End Enum

''' <summary>
''' A default instance has every numeric field 0 and smokeAccumulate False.
''' </summary>
Public Structure TypeSimulation
    Public numberOfMeshes As Integer
    Public meshCheckTypeFlag As Integer
    Public smokeAccumulate As Boolean
    Public convergencePercentage As Single
    Public fanAdjustmentFactor As Single
    Public recirculationMinQValue As Single
    Public recirculationMinQRatio As Single
    Public meshCorrectionFactor As Single

End Structure

''' <summary>
''' Apart from the Boolean ColumnSet, every field is an Integer, so a new instance has ColumnSet
''' False and all other fields 0. Because this is a structure, each added field is copied with every
''' assignment of an instance.
''' </summary>
Public Structure typeColumnPoint

    Dim ColumnSet As Boolean
    Dim main As Integer
    Dim entrynode As Integer
    Dim exitnode As Integer
    Dim branchname As Integer
    Dim survey As Integer
    Dim errormessage As Integer
    Dim x1 As Integer
    Dim y1 As Integer
    Dim z1 As Integer
    Dim x2 As Integer
    Dim y2 As Integer
    Dim z2 As Integer
    Dim boxx1 As Integer
    Dim boxy1 As Integer
    Dim boxx2 As Integer
    Dim boxy2 As Integer
    Dim boxx4 As Integer
    Dim boxy4 As Integer
    Dim boxx16 As Integer
    Dim boxy16 As Integer
    Dim group As Integer
    Dim width As Integer
    Dim height As Integer
    Dim area As Integer
    Dim perimeter As Integer
    Dim obstruction As Integer
    Dim shapetype As Integer
    Dim drivetype As Integer
    Dim branchid As Integer 'Masked names

    Dim uniqueno As Integer
    Dim ventfirepreset As Integer
    Dim branchno As Integer
    Dim script As Integer
    Dim simdate As Integer
    Dim dynamicTime As Integer
    Dim showflag As Integer
    Dim branchflags As Integer
    Dim branchflags2 As Integer
    Dim iconposition As Integer
    Dim fantype As Integer
    Dim fannumbers As Integer
    Dim SimCurve As Integer
    Dim curve As Integer
    Dim fanconfig As Integer
    Dim fanoff As Integer
    Dim fanblocked As Integer
    Dim fanspeed As Integer
    Dim simpointer As Integer
    Dim fanreverseflag As Integer
    Dim fanrunreverse As Integer
    Dim fanuseasjet As Integer
    Dim customjetfaninstallationfactor As Integer
    Dim baseconcentration As Integer
    Dim baseinjection As Integer
    Dim simconcentration As Integer
    Dim simconcentrationOut As Integer
    Dim warningKey As Integer
    Dim guid As Integer
    Dim dustSource As Integer
    Dim dustInjection As Integer
    Dim dustIN As Integer
    Dim dustOUT As Integer
    Dim explosives As Integer
    Dim delaytime As Integer
    Dim dispersionRate As Integer
    Dim dispersionType As Integer
    Dim dispersionTime As Integer
    Dim spreadtime As Integer
    Dim tunnelType As Integer
    Dim endtime As Integer
    Dim arrayfrom As Integer
    Dim arrayto As Integer
    Dim gastype As Integer
    Dim gassource As Integer
    Dim primarylayer As Integer
    Dim secondarylayer As Integer
    Dim length As Integer
    Dim quantity As Integer
    Dim quantityFix As Integer
    Dim massFix As Integer
    Dim powerfix As Integer
    Dim drymass As Integer
    Dim fixQR As Integer
    Dim resistance As Integer
    Dim resistanceCalc As Integer
    Dim resistancetype As Integer
    Dim orificeArea As Integer
    Dim orificeFlag As Integer
    Dim kfactor As Integer
    Dim kfactortype As Integer
    Dim shockfactor As Integer
    Dim shocktype As Integer
    Dim heatType As Integer
    Dim rockType As Integer
    Dim pressurefrom As Integer
    Dim pressureto As Integer
    Dim pressurefriction As Integer
    Dim pressureSimPressure As Integer
    Dim pressureNVP As Integer
    Dim pressureRes As Integer
    Dim pressurefix As Integer
    Dim pressurefan As Integer
    Dim pressureEff As Integer
    Dim wallExclude As Integer
    Dim backfill As Integer
    Dim fanPower As Integer
    Dim pressureStaticP As Integer
    Dim airdensity As Integer
    Dim evasePresent As Integer
    Dim evaseSize As Integer
    Dim smoke As Integer
    Dim stage As Integer
    Dim sensors As Integer
    Dim remotestation As Integer
    Dim remotestation1 As Integer
    Dim remotestation2 As Integer
    Dim remotestation3 As Integer
    Dim remotestation4 As Integer
    Dim remotestation5 As Integer
    Dim remotestation6 As Integer
    Dim remotestation7 As Integer
    Dim remotestationID As Integer
    Dim iconpos As Integer
    Dim recirculationloop As Integer
    Dim recirculationPerc As Integer
    Dim recirculationStrm As Integer
    Dim blast As Integer
    Dim airtype As Integer
    Dim heatActive As Integer
    Dim dieselkw As Integer
    Dim dieselkwL As Integer
    Dim heatlinearw As Integer
    Dim heatpointkw As Integer
    Dim refrigerationkW As Integer
    Dim heatFixW As Integer
    Dim heatFixD As Integer
    Dim heatFixRH As Integer
    Dim heatFixThreshold As Integer
    Dim heatDPM As Integer
    Dim activateSmoke As Integer
    Dim latentheatLw As Integer
    Dim latentheatkw As Integer
    Dim oxidationkw As Integer
    Dim rlinearkg As Integer
    Dim rpointkg As Integer
    Dim rockdiffuse As Integer
    Dim rockspecheat As Integer
    Dim rockconductivity As Integer
    Dim rockwetfraction As Integer
    Dim rockage As Integer
    Dim rockage2 As Integer
    Dim rockdensity As Integer
    Dim faceAdvance As Integer
    Dim rockvrt1 As Integer
    Dim rockvrt2 As Integer
    Dim dbairin As Integer
    Dim dbairout As Integer
    Dim dbmidairout As Integer
    Dim dbmidairin As Integer
    Dim pairin As Integer
    Dim pairout As Integer
    Dim pmidairin As Integer
    Dim pmidairout As Integer
    Dim wbairin As Integer
    Dim wbairout As Integer
    Dim wbmidairin As Integer
    Dim wbmidairout As Integer
    Dim heatCalcSens As Integer
    Dim heatCalcLat As Integer
    Dim heatCalcCond As Integer
    Dim pathways As Integer
    Dim dieselemit As Integer
    Dim gasFirstExit As Integer
    Dim gasLastExit As Integer
    Dim gasFirstEntry As Integer
    Dim gasLastEntry As Integer
    Dim gasSet As Integer
    Dim gasLinear As Integer
    Dim gasLinearFlow As Integer
    Dim wetness As Integer
    Dim gasP As Integer
    Dim fogIn As Integer
    Dim fogOut As Integer

    Dim favourite As Integer
    Dim favouritePosition As Integer
    Dim radonSim As Integer
    Dim radonFlow As Integer
    Dim radonWLSet As Integer
    Dim radonAdd As Integer
    Dim radonSet As Integer
    Dim radonWL As Integer
    Dim radonIn As Integer
    Dim radonOut As Integer
    Dim pqP As Integer
    Dim pqQ As Integer
    Dim pqL As Integer
    Dim leakageType As Integer
    Dim fuelType As Integer
    Dim fuelPoint As Integer
    Dim fuelLinear As Integer

    Dim wblowin As Integer
    Dim wbhighin As Integer

    Dim dblowin As Integer
    Dim dbhighin As Integer

    Dim wblowout As Integer
    Dim wbhighout As Integer
    Dim dblowout As Integer
    Dim dbhighout As Integer

    Dim wblowmidin As Integer
    Dim wbhighmidin As Integer
    Dim dblowmidin As Integer
    Dim dbhighmidin As Integer

    Dim wblowmidout As Integer
    Dim wbhighmidout As Integer
    Dim dblowmidout As Integer
    Dim dbhighmidout As Integer
    Dim ErrorBranch As Integer

    Dim ductHeatTransferType As Integer

    Dim regulatorType As Integer
    Dim regulatorOpening As Integer
    Dim filterType As Integer
    Dim filterClogging As Integer
    Dim filterNumberUnits As Integer
    Dim explosiveType As Integer

End Structure
