''' <summary>
''' Every shape is negative, Square -1 to SemiCircle -6, Custom -99; 0 matches none.
''' </summary>
Public Enum DRIVESHAPE
  Square = -1
  Arched = -2
  Round = -3
  Shanty = -4
  Irregular = -5
  SemiCircle = -6
  Custom = -99
End Enum
