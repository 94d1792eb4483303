Imports Xunit

Namespace QualaTro
    ''' <summary>The settings grids' enum converter: member names both ways, unknown text passed through.</summary>
    Public Class EnumConverterTests

        <Fact>
        Public Sub NamesConvertBothWaysAndUnknownTextPassesThrough()
            Dim c As New Global.QualaTro.GlobalEnumConverter(GetType(Global.QualaTro.EnumBackgroundPresets))
            Assert.Equal("BlackGround", c.ConvertTo(Nothing, Nothing, Global.QualaTro.EnumBackgroundPresets.BlackGround, GetType(String)))
            Assert.Equal(Global.QualaTro.EnumBackgroundPresets.DarkerBlue, c.ConvertFrom(Nothing, Nothing, "DarkerBlue"))
            Assert.Equal("Purple", c.ConvertFrom(Nothing, Nothing, "Purple"))
        End Sub
    End Class
End Namespace
