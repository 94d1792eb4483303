Imports Xunit

Namespace Settings
    ''' <summary>loadUnitTypes names the units that the defaults show.</summary>
    Public Class UnitNameHolderTests

        <Fact>
        Public Sub PressuresShareTheFreePressureName()
            ' loadUnitTypes fills floatTypes, indexed by IndexTypes. Barometric and incline
            ' pressure must both carry the pressureFree name, while distance keeps its own.
            loadUnitTypes()
            Assert.Equal(UnitNames.distance, floatTypes(IndexTypes.distance).name)
            Assert.Equal(UnitNames.pressureFree, floatTypes(IndexTypes.pressureBarometric).name)
            Assert.Equal(UnitNames.pressureFree, floatTypes(IndexTypes.pressureIncline).name)
        End Sub

        <Fact>
        Public Sub BThermalConTakesTheThermalConductivityName()
            ' BThermalCon is a separate index but must share UnitNames.thermalCon.
            loadUnitTypes()
            Assert.Equal(UnitNames.thermalCon, floatTypes(IndexTypes.BThermalCon).name)
        End Sub

    End Class
End Namespace
