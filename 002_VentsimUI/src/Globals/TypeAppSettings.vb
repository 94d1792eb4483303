''' <summary>
''' The application's display and cost settings that the size, text and cost settings pages show
''' and change, held by name (tApp.vSetting). A name that was never set reads its default.
''' </summary>
Public Class TypeAppSettings

    Private ReadOnly values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly defaults As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Public Sub New()
        defaults("BatteryChargingEfficiency") = "0.8"
        defaults("BoxedTextSizeFactor") = 1!
        defaults("CFanPowerText") = True
        defaults("CFontBorder") = True
        defaults("CFontResolution") = 24
        defaults("CFontText") = ""
        defaults("CIconFanText") = True
        defaults("CIconResistanceText") = True
        defaults("CMaximumSizeIcons") = 20!
        defaults("ConvertContourTolerance") = 10!
        defaults("CostFanPower") = "0"
        defaults("CShowDrawingAirwayAngle") = True
        defaults("CShowDrawingAirwayLength") = True
        defaults("CShowHeatTextWithAirwayText") = True
        defaults("CShowRefugeBayNameWithAirwayText") = True
        defaults("CTextAirwayPosition") = True
        defaults("CTextAirwayPositionScale") = 60
        defaults("CTextInFront") = 5!
        defaults("CTextScaleRelative") = True
        defaults("CTextTransparent") = True
        defaults("CursorScaleSize") = 12!
        defaults("ElectricalPowerCarbonIntensity") = "531"
        defaults("FanPowerText") = True
        defaults("FontBorder") = True
        defaults("FontResolution") = 24
        defaults("FontText") = ""
        defaults("IconFanText") = True
        defaults("IconResistanceText") = True
        defaults("LabelTextToFront") = False
        defaults("LifeOfSystem") = 0!
        defaults("MaximumNodes") = 4000
        defaults("MineLife") = 0!
        defaults("MinePowerCost") = "0.1"
        defaults("NPVRate") = 0!
        defaults("ScaleAirway") = 1!
        defaults("SizeAirwayText") = 12!
        defaults("SizeArrows") = 10!
        defaults("SizeDataText") = 12!
        defaults("SizeGridSectionText") = 12!
        defaults("SizeIcons") = 10!
        defaults("SizeNodes") = 10!
        defaults("SizeNodeText") = 12!
        defaults("TextAirwayPosition") = True
        defaults("TextAirwayPositionScale") = 60
        defaults("TextScaleRelative") = True
        defaults("viewScale") = 1!
    End Sub

    ''' <summary>
    ''' The value stored under name, or its default when none was stored (Nothing for a name with
    ''' no default).
    ''' </summary>
    Public Property vSetting(name As String) As Object
        Get
            Dim value As Object = Nothing
            If values.TryGetValue(name, value) Then Return value
            Return GetTypeDefaultValue(name)
        End Get
        Set(value As Object)
            values(name) = value
        End Set
    End Property

    ''' <summary>
    ''' Forgets every stored value, so each setting reads its default again.
    ''' </summary>
    Public Sub ResetCommonVariables()
        values.Clear()
    End Sub

    ''' <summary>
    ''' The standard value of the setting called name, or Nothing for a name with no default.
    ''' </summary>
    Public Function GetTypeDefaultValue(name As String) As Object
        Dim value As Object = Nothing
        defaults.TryGetValue(name, value)
        Return value
    End Function

End Class
