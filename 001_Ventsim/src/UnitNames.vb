''' <summary>
''' Positions in floatTypes of the unit kinds that loadUnitTypes names.
''' </summary>
Public Enum IndexTypes
    distance
    area
    heat
    heatLinear
    concentration
    humidity
    density
    massPerTime
    massPerMoist
    massPerabsMoist
    BThermalCon
    thermalDens
    thermalCon
    Enthalpy
    entropy
    specificHeat
    linearDensity
    pressureFree
    pressureBarometric
    pressureIncline
    kFactor
    EddyConstantKd
    eCurrent
End Enum

''' <summary>
''' The names the unit kinds go by. A unit's measure setting is looked up by its name, so kinds
''' given the same name here share one setting.
''' </summary>
Public NotInheritable Class UnitNames
    Public Const distance As String = "Distance"
    Public Const area As String = "Area"
    Public Const heat As String = "Heat"
    Public Const heatLinear As String = "Heat Linear"
    Public Const concentration As String = "Concentration"
    Public Const humidity As String = "Humidity"
    Public Const density As String = "Density"
    Public Const massPerTime As String = "Mass Per Time"
    Public Const massPerMoist As String = "Mass Per Moisture"
    Public Const massPerabsMoist As String = "Mass Per Absolute Moisture"
    Public Const BThermalDens As String = "Thermal Density B"
    Public Const thermalDens As String = "Thermal Density"
    Public Const thermalCon As String = "Thermal Conductivity"
    Public Const Enthalpy As String = "Enthalpy"
    Public Const entropy As String = "Entropy"
    Public Const specificHeat As String = "Specific Heat"
    Public Const linearDensity As String = "Linear Density"
    Public Const pressureFree As String = "Pressure"
    Public Const kFactor As String = "K Factor"
    Public Const EddyConstantKd As String = "Dispersion Constant Kd"
    Public Const eCurrent As String = "Electric Current"
End Class

''' <summary>
''' One unit per IndexTypes member; loadUnitTypes gives each its name.
''' </summary>
Public Module UnitTypes
    Public floatTypes(IndexTypes.eCurrent) As QualaTro.TypeUnits
End Module
