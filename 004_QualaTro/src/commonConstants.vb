Public Enum ReferenceElementType
  LINE
  TRIANGLE
  TEXT
End Enum

Public Enum PIARCFleetStandard
  'INL/EXT-09-16792
  PreEuro
  Euro1
  Euro2
  Euro3
  Euro4
  Euro5
  Euro6
End Enum

Public Enum PIARCVehicleType
  'INL/EXT-09-16792
  PCGasoline
  PCDiesel
  LCVGasoline
  LCVDiesel
  HGVDiesel
End Enum

Public Enum PIARCGasType
  'INL/EXT-09-16792
  CO = 0  'This order must match the order of colmns in the database table
  NOx = 1
  PM = 2
End Enum

Public Enum PrimarySecondary
  None = 0
  Primary = 1
  Secondary = 2
End Enum


Public Enum ShapeTypePre52
  ''' <summary>
  ''' These values differ from typeShape, where round is 0 and square is 1. Converting between the
  ''' two needs an explicit mapping, not a cast.
  ''' </summary>
  Square = 0
  Round = 1
  Arched = 2
  Shanty = 3
  Irregular = 4
End Enum
