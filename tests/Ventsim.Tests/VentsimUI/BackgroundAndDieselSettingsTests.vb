Imports System.Drawing
Imports Xunit
Imports VentsimUI.GlobalizedPropertyGrid

Namespace UI

    ''' <summary>The background and diesel settings pages of GlobalPropertyGridSettingsClasses.</summary>
    Public Class BackgroundAndDieselSettingsTests

        ' Choosing Yes on RESETME restores the preset and the tinting only, and the row reads back No.
        <Fact>
        Public Sub ResetRestoresPresetAndTintingOnly()
            Dim page As New clsBackground With {.BackgroundPresets = Global.QualaTro.EnumBackgroundPresets.LighterBlue,
                                                .BackgroundPictureTinting = False, .BackgroundColourTop = Color.Red}
            page.RESETME = True
            Assert.Equal(Global.QualaTro.EnumBackgroundPresets.BlackGround, page.BackgroundPresets)
            Assert.True(page.BackgroundPictureTinting)
            Assert.Equal(Color.Red, page.BackgroundColourTop)
            Assert.False(page.RESETME)
        End Sub

        ' The NO2/NOx ratio is text; only its leading number counts, and no number reads as 0.
        <Theory>
        <InlineData("5", 5.0!)>
        <InlineData("0.3 abc", 0.3!)>
        <InlineData("", 0.0!)>
        Public Sub NO2RatioReadsTheLeadingNumber(text As String, expected As Single)
            Dim page As New clsSimDPM With {.DieselNO2NOxratio = text}
            Assert.Equal(expected, page._dieselNO2NOx())
        End Sub

    End Class

End Namespace
