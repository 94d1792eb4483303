''' <summary>
''' Enumerations for production, adjuster, target, month, conduit-visibility and text box kinds.
''' </summary>
Public Enum productionType
    development = 0
    stoping = 1
End Enum


Public Enum adjusterIs
  Resistance = 0
  FanSpeed = 1
  SensibleHeatGoal = 2
  LatentHeatGoal = 3
  Refrigeration = 4
  RegulatorOpening = 5
  OrificeArea = 6
  msgEditFixFlow
  msgEditFixPressure
  WetnessFractionDefault
  Moisture
  RadonConcentration
  FrictionFactor
  FanBladeAngle
End Enum

''' <summary>
''' These gas members have no fixed offset from gasNames: GasO2 is 5 against O2 at 0, and GasCH4 is
''' 11 against CH4 at 8.
''' </summary>
Public Enum targetIs
  Quantity
  msgEditRelativePressures
  DryBulbTemperature
  WetBulbTemperature
  Velocity
  GasO2
  GasCO2
  GasCO
  GasNO
  GasNO2
  GasNOx
  GasCH4
  GasDPM
  RadonProgeny
  DieselAirSurplus
End Enum

''' <summary>
''' January is 0, one below DateTime.Month, so March (Month 3) maps to 2 through CType(Month - 1,
''' Months).
''' </summary>
Public Enum Months
  January = 0
  February
  March
  April
  May
  June
  July
  August
  September
  October
  November
  December
End Enum

Public Enum showConduit
  Invisible = 0
  Solid
  Transparent
  VisibleOnlyInWireFrame
End Enum

Public Enum TextBoxType
  general = 0
  favourite = 1
  LiveView = 2
  VentLog = 4
  fixedFloating = 8
End Enum
