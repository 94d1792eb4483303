''' <summary>
''' A unit of a quantity, named Quantity_unit: the part after the last underscore is the unit's
''' symbol (the fan service reads it so).
''' </summary>
Public Enum AllUnitType
    Flow_m3ps
    Length_m
    Length_ft
    Attitude_kPa
End Enum
