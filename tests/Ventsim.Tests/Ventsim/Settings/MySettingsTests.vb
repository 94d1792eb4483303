Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports MySettings = Ventsim.My.MySettings

Namespace Settings
    ''' <summary>ClsMySettings copies its fields to My.Settings, saves them, and reads them back.</summary>
    Public Class MySettingsTests

        ''' <summary>
        ''' ScaleMessages goes in as 1.257 and is expected back as 1.25, so this round trip keeps
        ''' two decimal places of that value. The other fields are expected back exactly as written.
        ''' </summary>
        <Fact>
        Public Sub ChangedSettingIsSavedAndReadBackAfterReload()
            ' Defaults first, so that nothing an earlier run saved can pass for what this run writes.
            MySettings.Default.Reset()
            ' The writing side is built with False. Every object built with True in these tests is
            ' built only after VentsimMainForm is set.
            Dim changed As New ClsMySettings(False)
            changed.DuctSize = 2.5F
            changed.ExportWire = True
            changed.cloneRock = True
            changed.VentlogShowActivity = True
            changed.ScaleMessages = 1.257F
            changed.InvertZoom = True
            changed.SensorDateLimitUpperCheck = True
            changed.MonitorChartDefaultType = "Bar"
            changed.ToolDataLocation = New Point(30, 40)
            changed.ToolViewLocation = New Point(50, 60)
            changed.ToolDataVisible = True
            changed.ToolViewVisible = True
            changed.CopyToSettings()

            ' A new settings object has nothing in memory, so it reads user.config as the next run would.
            Assert.Equal(2.5F, New MySettings().DuctSize)
            ' Reload makes MySettings.Default read the saved values again, so the ClsMySettings
            ' built next starts from what was saved rather than from what is in memory.
            MySettings.Default.Reload()

            ' The ScaleLocation test below shows that positions read with True are checked against
            ' the size of this 1200 × 800 window.
            VentsimMainForm = New Form With {.Width = 1200, .Height = 800}
            Dim read As New ClsMySettings(True)
            Assert.Equal(2.5F, read.DuctSize)
            Assert.True(read.ExportWire)
            Assert.True(read.cloneRock)
            Assert.True(read.VentlogShowActivity)
            Assert.Equal(1.25F, read.ScaleMessages)
            Assert.True(read.InvertZoom And read.SensorDateLimitUpperCheck And read.ToolDataVisible And read.ToolViewVisible)
            Assert.Equal("Bar", read.MonitorChartDefaultType)
            ' Both points lie well inside 1200 × 800, so they are expected back unchanged.
            Assert.Equal({New Point(30, 40), New Point(50, 60)}, {read.ToolDataLocation, read.ToolViewLocation})
        End Sub

        ''' <summary>
        ''' A stored textDensity of 0 reads as 15, while any other value, such as 8, is kept.
        ''' </summary>
        <Theory>
        <InlineData(0, 15)>
        <InlineData(8, 8)>
        Public Sub TextDensityOfZeroCountsAsUnset(stored As Integer, expected As Integer)
            MySettings.Default.textDensity = stored
            VentsimMainForm = New Form With {.Width = 1200, .Height = 800}
            Assert.Equal(expected, New ClsMySettings(True).textDensity)
            ' Default is checked as well, so the 15 that replaces 0 must also be written into
            ' My.Settings and not only into the object.
            Assert.Equal(expected, MySettings.Default.textDensity)
        End Sub

        ''' <summary>
        ''' For (1500, 300), x is past the 1200 width, so it becomes 0 and y stays 300. For (-5,
        ''' 900), y is past the 800 height, so it becomes 0 and the negative x is kept.
        ''' </summary>
        <Theory>
        <InlineData(1500, 300, 0, 300)>
        <InlineData(-5, 900, -5, 0)>
        Public Sub ScalePanelBeyondMainWindowIsMovedBack(x As Integer, y As Integer, expectedX As Integer, expectedY As Integer)
            MySettings.Default.ScaleLocation = New Point(x, y)
            VentsimMainForm = New Form With {.Width = 1200, .Height = 800}
            Assert.Equal(New Point(expectedX, expectedY), New ClsMySettings(True).ScaleLocation)
        End Sub

    End Class
End Namespace
