Partial Public Structure VentModel
End Structure
