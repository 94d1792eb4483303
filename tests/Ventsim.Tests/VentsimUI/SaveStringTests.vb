Imports Xunit
Imports VentsimUI

Namespace UI
    ''' <summary>Save strings read back equal.</summary>
    Public Class SaveStringTests

        ''' <summary>
        ''' A connector with non-default values goes out through ToSaveString and into a fresh one
        ''' through FromSaveString, after which the = operator must hold. A Clone must equal its
        ''' source. Moving monitorRecordFreq from 15 to 16 must make &lt;&gt; true, so the
        ''' comparison takes that field into account.
        ''' </summary>
        <Fact>
        Public Sub DataConnectorSaveStringReadsBackEqual()
            Dim a As New clsStaticDynamicDataConnector With {
                .outputType = 2, .scriptFile = "s.csv", .outputFolder = "out", .outputPrefix = "p", .outputName = "n",
                .simAIR = True, .simHEAT = True, .optInterpolate = True, .monitorRecordFreq = 15,
                .excludeDate = New Date(2024, 3, 5, 10, 20, 30)}
            Dim b As New clsStaticDynamicDataConnector
            b.FromSaveString(a.ToSaveString())
            Assert.True(a = b)
            Assert.True(a.Clone() = a)
            b.monitorRecordFreq = 16
            Assert.True(a <> b)
        End Sub

        <Fact>
        Public Sub NetworkLicenseInfoStringReadsBackEqual()
            ' Assert.Equal compares through the type's own equality, so each of the four fields
            ' set here must survive the ToString and FromString pair.
            Dim a As New NetworkLicenseInfo With {.computer = "PC1", .owner = "me", .loaned = True, .validDate = New Date(2025, 1, 2)}
            Dim b As New NetworkLicenseInfo
            b.FromString(a.ToString())
            Assert.Equal(a, b)
        End Sub

        <Fact>
        Public Sub AirStatesRowFollowsHeaderOrder()
            ' With both flags true the output is a header row starting "S,M,". With both false it
            ' is the value row, sensible then latent, each to three decimals and followed by a
            ' comma: 1.5 and 2.25 give "1.500,2.250,".
            Dim s As New Global.VentsimUI.TypeAirStates With {.sensible = 1.5, .latent = 2.25}
            Assert.StartsWith("S,M,", s.ToStringFile(True, True))
            Assert.Equal("1.500,2.250,", s.ToStringFile(False, False))
        End Sub

        ' Saturated air at 20 C and 101325 Pa weighs about 1.19 kg/m3, a little less than dry air.
        <Fact>
        Public Sub AirStatesPressureGivesWetDensityInKgPerM3()
            ' 293.15 K is 20 C, and equal dry and wet bulbs mean saturated air; both densities are
            ' read only after the pressure has been set.
            Dim s As New Global.VentsimUI.TypeAirStates With {.allDrybulb = 293.15, .allWetbulb = 293.15}
            s.pressure = 101325
            Assert.Equal(1.204, s.dryDensity, 3)
            Assert.InRange(s.wetDensity, 1.18, 1.2)
        End Sub

    End Class
End Namespace
