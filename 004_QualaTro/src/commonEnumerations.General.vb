''' <summary>
''' Defines the shared enumerations that name error conditions, sensor codes, icons, fan and valve
''' kinds, airway resistance and shock settings, display units, undo actions and many smaller
''' choices. Every enum is Integer-backed except TypeShock, which is backed by Short. Many members
''' carry explicit values that leave gaps, go negative or restart the count partway down a list, so
''' a member is known by its number, not its position. Several enums, enumInstaller among them, have
''' no member at 0, so a field left at its default holds an unnamed value.
''' </summary>
Public Enum enumInstaller
  chasm = 1
  ''' <summary>
  ''' The installer HQClass.Installer is fixed to; 2 is the value the other two leave free.
  ''' </summary>
  Zalralor = 2
  truethingtone = 3
End Enum

#Region "DRAWING 3D"
Public Enum TypeView3D
  perspective
  orthogonal
End Enum

''' <summary>
''' The three plain kinds are 0 to 2 and every flagged or deletion value is negative, so testing
''' value &lt; 0 separates marked elements from unmarked ones. The pairing is not a plain negation:
''' WireLine is 2 but FlaggedWireLine is -3.
''' </summary>
Public Enum TypeDXFElement
  WireSolids = 0
  Solids = 1
  WireLine = 2
  FlaggedSolid = -1
  FlaggedWireSolid = -2
  FlaggedWireLine = -3
  MarkForDeletion = -9999
End Enum

Public Enum TypeAntiAlias
  None
  Low
  High
End Enum
#End Region

''' <summary>
''' Codes are grouped in hundreds, and no member is 0, so an unset SensorTypeList holds an unnamed
''' value.
''' </summary>
Public Enum SensorTypeList
  pressureDifferential = 101
  pressureBarometric = 102
  pressureFan = 103
  airVolume = 201
  airVelocity = 202
  tempWB = 301
  tempDB = 302
  tempEFT = 303
  tempHumidity = 304
  regLVR = 501
  regDOOR = 502
  ''' <summary>
  ''' These two mark the ends of the 400 to 499 block, and no other member lies inside it, so a code
  ''' such as 450 is a valid number with no name and its ToString gives "450".
  ''' </summary>
  gasMinIndex = 400
  gasMaxIndex = 499
  fanON = 601
  fanDIR = 602
  fanSPEEDrpm = 603
  fanSPEEDpctg = 604
  dieselFix = 701
  electricFix = 702
  dieselMobile = 703
  electricMobile = 704
  contaiminantDust = 801
End Enum

''' <summary>
''' Values form contiguous blocks: 100 to 136, 200 to 252, 400 to 401 and 500 to 501. Integer
''' division by 100 gives the block, for example 213 \ 100 = 2. Declaring the 400s before the 200s
''' has no effect because every value is explicit.
''' </summary>
Public Enum errorEnum
  none = 0
  badBlock = 100
  badFan = 101
  badFix = 102
  convergence = 103
  tempexceedence = 104
  tempTooLow = 105
  restrictedFix = 106
  overfix = 107
  overpressure = 108
  overpressurewithFan = 109
  fixInterfere = 110
  stoppedfix = 111
  pressureFlowResolve = 112
  heatSourceFlow = 113
  heatProblem = 114
  heatBalance = 115
  heatRock = 116
  noFanCurve = 117
  invalidFanCurve = 118
  fanVelocityPressure = 119
  nopresettunnel = 120
  nopresetShape = 121
  invalidpreset = 122
  maxItExceeded = 123
  multipleground = 124
  fixedTempsWithHeatSources = 125
  mismatchedHeatEffectiveness = 126
  unpairedAirToAirHeatExchanger = 127
  FanInterpNoNumbers = 128
  FanInterpOutsideRange = 129
  FanInterpInterpolationFailed = 130
  heatNotConverging = 131
  autoRegCalcFailed = 132
  OverrestrictionLoop = 133
  FailedPostEPASimulation = 134
  AutoRegNotSupportedInSequential = 135
  PistonEffectNotSupportedInSequential = 136

  sensorLowLiveView = 400
  sensorHighLiveView = 401


  noentry = 200
  noexit = 201
  noentryexit = 202
  noexitE = 203 ' sensor first in line
  reverse = 204
  duplicate = 205
  loopedduplicate = 206
  zerolength = 207
  lowflow = 208
  stalledfan = 209
  negatedfan = 210
  fanflowreversed = 211
  lowPressureFan = 212
  criticalVelocity = 213
  recirculation = 214
  binding = 215
  invalidSurfaceConnection = 216
  airwayChanged = 217
  sealFailed = 218
  fanOverload = 219
  ageError = 220
  resistanceOverpressure = 221
  excessiveVelocityPressure = 222
  presetVelocityExceeded = 223
  overlappingRooms = 224
  filterMaxVelocityExceeded = 225
  noground = 226
  heatSimNotUpToDate = 227
  autoResistanceSet = 228
  autoFrictionFactorSet = 229
  fixedFlowAddingPressure_StrictMode = 230 ' category B
  presetVelocityInsufficient = 231
  coolerShouldBeIsolated = 232
  coolerDischargeTemperatureNotMet = 233
  autoRegFlowNotMet = 234
  freshAirDeficit = 235
  temporaryFreshAirDeficit = 236
  axialJetFanNeedsArea = 237
  coolerRefrigerationReducedToMaximum = 238
  fixLengthTooBig = 239
  staticPressureFanCurveExitLossMiscalculated = 240
  totalPressureFanCurveInUse = 241
  staticPressureFanCurveInUse = 242
  FlowExponent1OnTurbulentFlow = 243
  DensityVariationTooLargeForCompressibleFlow = 244
  VehicleTooBigForAirway = 245
  PreferredEscapeNoThoroughfareConflict = 246
  MissingRoughness = 247
  CH4ConcentrationBelowMinimum = 248
  CH4ConcentrationAboveMaximum = 249
  MissingVehiclePreset = 250
  CondensationInHeater = 251
  MissingFrictionFactor = 252
  sensorLowConnect = 500
  sensorHighConnect = 501
End Enum

''' <summary>
''' Only none has an explicit value; each later member is its predecessor plus one, ending with
''' exclude at 43, so inserting or removing a member renumbers every member after it.
''' </summary>
Public Enum iconTypes
  none = 0
  fanGoing
  fanStopped
  bbh
  fixq
  sensor
  fixp
  fixpower
  resist
  smoke
  explosive
  heat
  findSmoke
  orifice
  diffuser
  backfill
  obstruction
  deadend
  surface
  shock
  fixDirection
  heatEvent
  heatEventFire
  heatEventOff
  dynamicMonitor
  notes
  report
  log
  fanreversed
  radon
  PQ
  PQL
  Burn
  Refuge
  explode
  regulator
  regulatorClosed
  filter
  heater
  cooler
  RefugeOff
  autoOrifice
  autoRegulator
  exclude
End Enum

#Region "fans"
Public Enum fanTypes
  None = 0
  FixedPressure
  NormalFan
  JetFan
  FixedFlow
  RestrictedFlow
  FixedPower
End Enum

Public Enum fanConfig
  parallel
  series
End Enum

''' <summary>
''' staticCurve is 0 and totalCurve 1, the reverse of fanPEnum, where StaticMethod is 1 and
''' TotalMethod 0. An integer cast between the two enums therefore swaps static and total.
''' </summary>
Public Enum fanPressureCurve
  staticCurve
  totalCurve
End Enum


''' <summary>
''' none is -1 and the rest count up from linear at 0 to psv at 9, so a field never assigned reads
''' as linear, not none.
''' </summary>
Public Enum valveSelection
  none = -1
  linear
  equalpercentage
  fastopening
  ball
  butterfly
  ratio
  prv
  fixFlow
  noReturn
  psv
End Enum
#End Region

#Region "airway"
''' <summary>
''' lowerLimit and upperLimit differ only in sign around maintain at 0, which is also the default;
''' none sits well apart at -999.
''' </summary>
Public Enum TypeFixLimitTemperatures
  none = -999
  maintain = 0
  lowerLimit = -1
  upperLimit = 1
End Enum

Public Enum TypeAirwayShapeQuality
  Full = 0
  Reduced = 1
  ExtraReduced = 2
End Enum

''' <summary>
''' autoLow, autoMedium and fixed are -3 to -1 and autoHigh is 0. nil and preset continue implicitly
''' from autoHigh as 1 and 2, and separator is -99. An unset field reads as autoHigh.
''' </summary>
Public Enum TypeShock As Short
  autoLow = -3
  autoMedium = -2
  [fixed] = -1
  autoHigh = 0
  nil
  preset
  separator = -99
End Enum

''' <summary>
''' auto is 0 and so is the default, blocked is the only positive member, -5 and -6 are unused, and
''' separator shares -99 with TypeShock.separator.
''' </summary>
Public Enum TypeResistance
  blocked = 1
  auto = 0
  custom = -1
  orifice = -2
  linearCustom = -3
  PQSurvey = -4
  regulator = -7
  goaf = -8
  autoRegulator = -9
  customVentControl = -10
  separator = -99
End Enum
#End Region

#Region "navigator"
Public Enum VERTICAL_MODE
  Bottom = 0
  Middle
  Top
End Enum

Public Enum enumSQLActions
  [UPDATE] = 0
  [UPLOAD]
  [DOWNLOAD]
  [SCHEMA]
  [ALTER]
  [GETCOLUMNS]
End Enum

Public Enum statusCheck
  start
  active
  close
  open
End Enum

Public Enum typeJunctionGeometry
  straight_2 = 1
  tpriece_3 = 2
  ypiece_3 = 3
  quadpiece_4 = 4
  diam_change = 5
  orifice = 6
End Enum
#End Region

Public Enum typeOpeningSelect
  surface = 1
  deadEnd = 2
  nozzle = 3
  fixFlow = 4
End Enum

''' <summary>
''' none is 0 and each kind sits on a multiple of 100 from 100 to 600.
''' </summary>
Public Enum typeFittingSelect
  none = 0
  Pump = 100
  Valve = 200
  Emitter = 300
  Tank = 400
  Junction = 500
  Monitor = 600
End Enum

Public Enum PumpDataTypes
  none
  PressureHead
  Efficiency
  Power
  SimPressure
  NPSHr
  FlowFromPressure
End Enum

Public Enum typeTankEnum
  tank = 1
  curve = 2
  receiver = 3
  dam = 4
End Enum

''' <summary>
''' These are implicitly 0 to 3, so BothFlow equals Inflow Or Outflow (1 Or 2 = 3), and a bitwise
''' And of BothFlow with either of them is nonzero.
''' </summary>
Public Enum typeTankRestiction
  none
  Inflow
  Outflow
  BothFlow
End Enum

Public Enum TypeTankExitShape
  squareEdge = 0
  rounded = 1
  reentrant = 2
  chamfered = 3
End Enum

''' <summary>
''' round and square take 0 and 1 from their position; triangle to trapeze jump to 11 to 14, leaving
''' 2 to 10 unnamed.
''' </summary>
Public Enum typeShape
  round = 0
  square
  triangle = 11
  rectangle = 12
  semiCircular = 13
  trapeze = 14
End Enum

Public Enum typeSmokeSource
  none = 0
  fresh = 1
  smoke = 2
End Enum


Public Enum YesNoPrompt
  Yes
  No
  Prompt
End Enum

''' <summary>
''' Values run from O2 at 0 to H2O at 19 in declaration order, so moving a member renumbers
''' everything after it.
''' </summary>
Public Enum gasNames
  'Airway.Settings.selectedGas
  'columns used under 600 in Database
  O2
  CO2
  N2
  CO
  NO
  NO2
  NOx
  SO2
  CH4
  H2
  H2S
  NH3
  HCN
  DPM
  SIL
  DUST
  SMOKE
  HF
  HCL
  H2O
End Enum

Public Enum fanPEnum
  'reside ambient, tunnel.generalproperty.fanCurveType
  StaticMethod = 1
  TotalMethod = 0
End Enum

''' <summary>
''' Most members count up implicitly, but explicit values reset the count. dieselkWL is 49 after
''' costyr at 14; containedHeat then restarts at 15 and the run ends at wetness, 48; kataCooling
''' jumps to 50, pumpHead to 79 and vehicleEmmission to 109. This leaves 70 to 78 and 93 to 108
''' unused and no two members equal, which VB does not enforce, so check the running count before
''' adding a member after any explicit value.
''' </summary>
Public Enum uT
  none = 0
  length
  area
  volume
  pressurePa
  pressurekPa
  pressurePaL
  airdensity
  velocity
  quantity
  massFlow
  weight
  thrust
  contaminant
  costyr
  dieselkWL = 49
  containedHeat = 15
  energyFlowkW
  heatkW
  dieselkW
  powerkW
  powerkWL
  costkWH
  heatperL
  dieselgkwh
  dieselppm
  microflow
  diffusivity
  specificheat
  thermalconductivity
  rockdensity
  geoThermG
  resistance
  resistanceL
  kfactor
  temp
  tempDiff
  age
  time
  percentage
  cost
  costL
  moistureContent
  moistureFlow
  moistureLength
  waterflow
  fuelFlow
  coolingTWL
  shockfactor
  wetness
  kataCooling = 50
  costCapkW
  gasPercentage
  gasPPM
  gasDust
  tonnes
  massFlowHour
  combustionHeat
  blastPressure
  radonExhalation
  radonFlow
  radonConcentration
  radonProgeny
  radonProgenyDose
  sizeSmall
  fuelFlowLinear
  lapseRate
  gasflow
  refrigeration 'watercoolant
  diffusion
  pumpHead = 79
  density
  diameter
  airChangesPerHour
  decibels
  current
  voltage
  electricalResistance
  milliLength
  gasYield
  linearEmmission
  lengthPerMonth
  contaminantMass
  angle
  vehicleEmmission = 109 ' PIARC
  gasMassFlow 'airway.sensor.MassFlowRate
  quantityPerUnitPower
  wholeNumber ' general purpose, no units, just a plain number eg nodeCount
  energy
  DarcyFrictionFactor
  BatteryCombustionHeat
  TonnesPerYear
  TonnesPerYear100m
  MassFlowSmall
  AccelerationNotImplemented
  MinorLossCoefficient
  HeatEffectivenesskW
  TimeMinutes
  RadonProgenyFlow
End Enum

#Region "unit sets"
Public Enum unitnameEnum
  SI_Metric
  Imperial
End Enum
#End region

''' <summary>
''' Each add member is odd and its remove counterpart is the next even number, for example addRoom 3
''' and removeRoom 4.
''' </summary>
Public Enum undoTypes
  none = 0
  add = 1
  remove = 2
  addRoom = 3
  removeRoom = 4
  addDoor = 5
  removeDoor = 6
  addMessageBox = 7
  removeMessageBox = 8
End Enum

''' <summary>
''' Every member has an explicit value, contiguous from 0 to 39, so moving a line within the list
''' does not change its number.
''' </summary>
Public Enum undoDescriptionTypes
  none = 0

  'single items
  AddAirway = 1
  AddDoor = 2
  AddRoom = 3
  DeleteAirway = 4
  DeleteDoor = 5
  DeleteRoom = 6
  DeleteIcon = 7
  ApplyAttribute = 8

  MoveAirway = 9
  MoveDoor = 10
  MoveRoom = 11
  MoveIcon = 12

  DuplicateAirway = 13
  DuplicateRoom = 14
  DuplicateDoor = 15
  DuplicateIcon = 16

  EditAirway = 17
  EditDoor = 18
  EditRoom = 19

  FilterAction = 20
  MergeAirways = 21
  ConvertToAirway = 22

  AddSmoke = 23
  InsertNode = 24
  PlaceRefuge = 25
  BlockAirway = 26
  ReverseAirway = 27
  DivideAirways = 28
  BuildDuct = 29
  BuildWaterway = 30
  ScaleAirway = 31 ' xyzScale

  DeleteText = 32
  AddText = 33
  EditText = 34
  MoveText = 35
  CopyText = 36

  'contextmenu
  GoalSeekAdjustment = 37
  ConvertToOverpass = 38
  AddGrid = 39

End Enum

Public Enum languages
  FreshInstalled = -1
  English
  Chinese
  Spanish
  Russian
  Polish
  Vietnamese
End Enum

''' <summary>
''' normal and reversed differ only in sign, and neither is 0, so a default axisDirection holds a
''' value that matches neither.
''' </summary>
Public Enum axisDirection
  normal = -1
  reversed = 1
End Enum

Public Enum TypeDataboxColour
  FromSettings = 0
  FromAirwayColour = 1
  FromAirwayType = 2
  FromAirwayPrimaryLayer = 3
  FromAirwaySecondaryLayer = 4
End Enum

Public Enum typeSourceSim
  none = 0
  fresh = 1
  potential
  smoke
End Enum

Public Enum TypeHeater
  None = 0
  Indirect = 1
  Direct = 2
  Electric = 3
  AirToAir = 4
End Enum

Public Enum TypeFanPressureEnforce
  AllowMixedPressureCurveUse = 0
  EnforceTotalPressureCurves = 1
  EnforceStaticPressureCurves = 2
End Enum

''' <summary>
''' Values 0 to 3 follow position, duct jumps to 5 and the rest continue from 6 to 9, leaving 4
''' without a member.
''' </summary>
Public Enum TypePath
  shortestDistance
  leastResistance
  freeSplit
  shortHorizontal
  duct = 5
  EscapeRoutes 'not for selection in editRouting
  RefugeRoutes
  SurfaceRoutes
  FollowAirflow
End Enum

#Region "sensors"
Public Enum typeFanCondition
  OK
  stalled
  negated
  lowpressure
  flagged = 999
  ''' <summary>
  ''' Reversing and SelfClosing are single bits clear of every value above (999 uses bits 0 to 9),
  ''' so v_flag can And-test them in a combined BadFan and pack them as bits 11 and 12.
  ''' </summary>
  Reversing = 1024
  SelfClosing = 2048
End Enum

#End Region

#Region "heat"

#Region "radiation"

Public Enum RadonDoseCalculatedFrom
  Progeny
  Radon
End Enum

Public Enum RadonProgenyDCFMethod
  ICRP2017
  Custom
End Enum

Public Enum RadonDCFMethod
  IAEASSG91
  Custom
End Enum
#End Region
#End Region

#Region "compression"

Public Enum VehicleType
  All = 0
  Car = 1
  LCV = 2
  HGV = 3
End Enum

#End Region

#Region "CHASM"


Public Enum typeVP
  auto = 0
  ignore = 1
  include = 2
  overall = 3
End Enum


#End Region

#Region "Database context menu"
Public Enum TypeFuseEnd
  completed
  inlet
  outlet
End Enum
#End Region

#Region "Plenum"

#End Region

#Region "coolers/heaters"
Public Enum TypeCooler
  None
  FixedRefrigerationCapacity
  FixedDischargeTemperature
End Enum
#End Region

#Region "EPA MSHA"
Public Enum RoughnessConversionMethod
  CreateNewPresets
  BaseRoughnessOnAverage
  BaseRoughnessOnMostCommonlyOccurring
End Enum

Public Enum TypeViscosityModel
  Newtonian
  Bingham
  PowerLaw
  BinghamPowerLaw
End Enum

Public Enum ShockLoss
  EquivalentLength
  ShockFactor
  Automatic_Sprung
End Enum

''' <summary>
''' Covers every ordered pair of DeltaT, InletT and FlowRate, so each unordered pair appears twice,
''' for example DeltaT_InletT at 0 and InletT_DeltaT at 3.
''' </summary>
Public Enum TypeWaterCoolantIsCalculatedFrom
  DeltaT_InletT
  InletT_FlowRate
  FlowRate_DeltaT
  InletT_DeltaT
  FlowRate_InletT
  DeltaT_FlowRate
End Enum

Public Enum PillarSizeDefinition
  SolidSize
  CentreToCentre
End Enum

''' <summary>
''' LegacyMethod is 0 and so is the default. None is declared second but its value, 999, sits apart
''' from the methods at 1 to 4.
''' </summary>
Public Enum TypeDustMethod
  LegacyMethod = 0
  None = 999
  Profile = 1
  Concentration = 2
  VolumeInjection = 3
  MassInjection = 4
End Enum


#End Region
