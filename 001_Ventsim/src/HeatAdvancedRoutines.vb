''' <summary>
''' Module members are shared: they hold no per-instance state and can be called anywhere in the
''' namespace without a qualifier.
''' </summary>
Public Module HeatAdvancedRoutines

    Public Function getMixedTemps(ByVal S As Double, ByVal X As Double, ByVal P As Double, _
        ByVal StartDB As Double, ByVal StartWB As Double, ByVal index As Integer) As TypeAirPyschro


    End Function
    Public Sub addHeatSources(ByVal index As Integer)


    End Sub
    ''' <summary>
    ''' Heat calc to work out heat at DegCGrad ( for geothermal in most cases)
    ''' Caller must making sure geothermal index is set before and something is used as a geothermal heat source
    ''' - ie set geothermal F to 10 at a heatsource.
    ''' </summary>
    Public Function GetGeothermalHeatW(ByVal index As Integer, ByVal point As Single) As TypeOfHeats


    End Function
    Public Sub changeAirState(ByVal S As Double, ByVal L As Double, ByVal M As Double, ByVal steps As Integer, ByVal index As Integer)

    End Sub
    Public Sub correctPseudoWB(ByVal index As Integer, ByVal point As Single)


    End Sub
    Public Function HeatCalc(ByVal index As Integer, ByVal StopeInput As StopeHeatInputs) As StopeHeatOutputs


    End Function
    ''' <summary>
    ''' A Structure is a value type. HeatCalc receives its own copy, so changes made inside it never
    ''' reach the caller's variable.
    ''' </summary>
    Public Structure StopeHeatInputs
        Public StrikeGullyWidth As Double
        Public DipGullyToFace As Double
        Public StopeAdvanceBlast As Double
        Public FaceAdvanceMonth As Double
        Public StopePanelWidth As Double
        Public StrikeGullies As Double
        Public FaceLengthStopeLine As Double
        Public erfDays As Double
        Public BackFilled As Boolean
        Public backFillFullySealed As Boolean
        Public BackFillAmount As Single
    End Structure
    ''' <summary>
    ''' Also a value type, so every assignment copies all five heat components.
    ''' </summary>
    Public Structure StopeHeatOutputs
        Public FootwallHangingWall As Double
        Public FaceBrokenRock As Double
        Public UnsealedWorkedOutArea As Double
        Public StrikeGully As Double
        Public DipGully As Double
        Public Function Total() As Double
            Return 0
        End Function
    End Structure

End Module
