Partial Public Class frmDefaults

    ''' <summary>
    ''' The object the grid edits: the defaults, each group over its own settings. itemName only
    ''' names the row that SearchGridItems looks for, so every item opens the same groups.
    ''' </summary>
    Private Overloads Function Activate(ByVal itemName As String) As Object
        Return New GlobalizedPropertyGrid.defaultClass With {
            .FileSettings = New clsMainSettings, .LicenseSettings = New clsLicenseSettings,
            .Coordinates = New VentsimUI.GlobalizedPropertyGrid.clsCoordinates, .Colors = New clsColorSettings,
            .Rendering = New clsRenderSettings, .Size = New clsSizeSettings, .Background = New clsBackground,
            .Text = New clsTextSettings, .Icons = New clsIconSettings, .AirwayDefaults = New clsDefaultSettings,
            .EscapeRouteDefaults = New clsEscapeRouteSettings, .Controls = New clsControls,
            .Dynamic = New clsSimDynamic, .Fire = New clsFire, .Airflow = New clsSimAirflow, .Heat = New clsSimHeat,
            .Contaminant = New clsSimContaminant, .LiveScripts = New clsLiveScripts, .Diesel = New clsSimDPM,
            .Dust = New clsSimDust, .ThermalFlywheel = New GlobalizedPropertyGrid.clsSimFlywheel, .Gas = New clsSimGas,
            .Radon = New clsSimRadon, .Environment = New clsSimEnvironment,
            .Explosive = New GlobalizedPropertyGrid.clsSimExplosive, .Recirculation = New clsSimRecirculation,
            .AirflowConfidence = New clsAirflowConfidenceSettings, .Mining = New clsSimMining, .Power = New clsSimPower}
    End Function

    ''' <summary>
    ''' The text an item goes by in the title, from the string table.
    ''' </summary>
    Private Function DescriptiveName(ByVal itemName As String) As String
        Return ReferenceHelper.Item(itemName)
    End Function

    ''' <summary>
    ''' Collects what an edited setting needs refreshed: each bit of tag, from the lowest, stands for
    ''' one UpdateMatrix flag in its declared order. The refreshes then run at once.
    ''' </summary>
    Private Sub ProcessMessage(ByVal obj As Object, ByVal tag As Integer)
        With updateNeeded
            .updateText = .updateText OrElse (tag And 1) <> 0
            .updateColors = .updateColors OrElse (tag And 2) <> 0
            .updateArrows = .updateArrows OrElse (tag And 4) <> 0
            .resetDisplay = .resetDisplay OrElse (tag And 8) <> 0
            .render = .render OrElse (tag And 16) <> 0
            .convertVectToTrue = .convertVectToTrue OrElse (tag And 32) <> 0
            .updateMainBuffer = .updateMainBuffer OrElse (tag And 64) <> 0
            .updateGraphicsColors = .updateGraphicsColors OrElse (tag And 128) <> 0
            .updateGraphics = .updateGraphics OrElse (tag And 256) <> 0
            .fonts = .fonts OrElse (tag And 512) <> 0
            .updateGrid = .updateGrid OrElse (tag And 1024) <> 0
        End With
        myUpdate()
    End Sub

End Class
