''' <summary>
''' Four abatement methods valued 0 to 3; None is 0 and the default.
''' </summary>
Public Enum MethaneAbatementMethod
  None
  Flaring
  RegenerativeThermalOxidizer
  Storage
End Enum
