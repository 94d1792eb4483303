''' <summary>
''' Effective temperature scale for normally clothed workers (CommonVariables.EffectiveNormalTemp).
''' </summary>
Public Class NormalTempEffective
End Class

''' <summary>
''' Effective temperature scale for workers stripped to the waist (CommonVariables.EffectiveBasicTemp).
''' </summary>
Public Class BasicTempEffective
End Class
