Imports Xunit

Namespace Settings
    ''' <summary>loadUnitTypes names the units that the defaults show.</summary>
    Public Class UnitNameHolderTests

        <Fact>
        Public Sub PressuresShareTheFreePressureName()
            loadUnitTypes()
            Assert.Equal(UnitNames.distance, floatTypes(IndexTypes.distance).name)
            Assert.Equal(UnitNames.pressureFree, floatTypes(IndexTypes.pressureBarometric).name)
            Assert.Equal(UnitNames.pressureFree, floatTypes(IndexTypes.pressureIncline).name)
            Assert.Equal(UnitNames.BThermalDens, floatTypes(IndexTypes.BThermalCon).name)
        End Sub

    End Class
End Namespace
