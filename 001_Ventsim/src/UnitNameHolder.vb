Public Module UnitNameHolder
    ''' <summary>
    ''' Only the names are set here. Lookups such as CurrentMeasureUnit(name) key on the name,
    ''' so units that share a name share one setting.
    ''' </summary>
    Public Sub loadUnitTypes()

        'First VENTSIM already has these set correctly
        'distance 
        floatTypes(IndexTypes.distance).name = UnitNames.distance
        'areaBV
        floatTypes(IndexTypes.area).name = UnitNames.area

        'heat
        floatTypes(IndexTypes.heat).name = UnitNames.heat
        'heatLinear
        floatTypes(IndexTypes.heatLinear).name = UnitNames.heatLinear
        'Concentration
        floatTypes(IndexTypes.concentration).name = UnitNames.concentration
        'Humidity
        floatTypes(IndexTypes.humidity).name = UnitNames.humidity
        'Density
        floatTypes(IndexTypes.density).name = UnitNames.density
        'massPerTime
        floatTypes(IndexTypes.massPerTime).name = UnitNames.massPerTime
        'massPerMoist
        floatTypes(IndexTypes.massPerMoist).name = UnitNames.massPerMoist
        'massPerabsMoist
        floatTypes(IndexTypes.massPerabsMoist).name = UnitNames.massPerabsMoist
        'BThermalCon
        floatTypes(IndexTypes.BThermalCon).name = UnitNames.thermalCon
        'BThermalDens
        floatTypes(IndexTypes.thermalDens).name = UnitNames.thermalDens
        'BThermalCon
        floatTypes(IndexTypes.thermalCon).name = UnitNames.thermalCon
        'Enthalpy
        floatTypes(IndexTypes.Enthalpy).name = UnitNames.Enthalpy
        'Entropy
        floatTypes(IndexTypes.entropy).name = UnitNames.entropy
        'specificHeat
        floatTypes(IndexTypes.specificHeat).name = UnitNames.specificHeat
        'linearDensity_ 
        floatTypes(IndexTypes.linearDensity).name = UnitNames.linearDensity
        'pressureFree
        floatTypes(IndexTypes.pressureFree).name = UnitNames.pressureFree
        ' pressureBarometric and pressureIncline take the pressureFree name, so they follow
        ' pressureFree's measure setting. BThermalCon likewise takes the thermalCon name.
        floatTypes(IndexTypes.pressureBarometric).name = UnitNames.pressureFree
        'pressureIncline
        floatTypes(IndexTypes.pressureIncline).name = UnitNames.pressureFree
        'kFactor
        floatTypes(IndexTypes.kFactor).name = UnitNames.kFactor
        'Dispersion Constant Kd 
        floatTypes(IndexTypes.EddyConstantKd).name = UnitNames.EddyConstantKd
        'Electric Current 
        floatTypes(IndexTypes.eCurrent).name = UnitNames.eCurrent

    End Sub
End Module
