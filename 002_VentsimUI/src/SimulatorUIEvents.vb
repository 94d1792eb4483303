Imports NLog
Imports ZalnorexLicensing
Imports ZalnorexLicensing.Attributes
Imports System.Runtime.InteropServices
Imports VentsimSimulation.SensorSimulation
Imports VentsimSimulation.DynamicSimulationState
Imports VentsimSimulation
Imports Patch
Imports QualaTro
Imports VentsimData
Imports ceometric.ZalnorexExtensions
Imports VentDuct.VentDuct
Imports System.Security.Permissions
Imports DevExpress.XtraEditors

''' <summary>
''' The Friend step fields below can be read and written by any code in this assembly, not only by
''' this class.
''' </summary>
Public Class SimulatorUIEvents
    ''' <summary>
    ''' Class logger
    ''' </summary>
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

    ''' <summary>
    ''' Public, so code outside this class can read or set the pressed state directly.
    ''' </summary>
    Public mouseDown As Boolean
    Private handlersAttached As Boolean
    Private airflowConfidenceDialog As dlgAirflowConfidence
    Private heatSensitivityDialog As dlgHeatSensitivity
    Private annualFlywheelDialog As dlgAnnualFlywheel
    ''' <summary>
    ''' Starts as Nothing until assigned, so any use before then has to allow for Nothing.
    ''' </summary>
    Private sensorSim As VentsimSimulation.SensorSimulation
    ''' <summary>
    ''' A DateTime field starts at DateTime.MinValue until it is first assigned.
    ''' </summary>
    Private lastUpdateTime As DateTime
    Private updateCounter As Integer
    Private lastMousePosition As Point
    ''' <summary>
    ''' Like sensorSim, this starts as Nothing until it is assigned.
    ''' </summary>
    Private dynamicState As VentsimSimulation.DynamicSimulationState
    Private simulationStartTime As DateTime
    Private isPaused As Boolean
    ''' <summary>
    ''' Starts at 0 until assigned, because a Single field needs no initialiser to hold that value.
    ''' </summary>
    Private timeScale As Single
    ''' <summary>
    ''' The array is Nothing until one is created with a size, so reading Length before then throws
    ''' a NullReferenceException.
    ''' </summary>
    Private stepTimes As DateTime()
    Private stallWarningShown As Boolean
    Private stepCount As Integer
    ''' <summary>
    ''' Integer counters such as this start at 0 with each new instance.
    ''' </summary>
    Private frameCount As Integer
    Private skippedFrames As Integer
    Friend timeStepIndex As Integer
    Friend trafficStepIndex As Integer
    ''' <summary>
    ''' Until it is first assigned this holds DateTime.MinValue, so subtracting it from Now gives a
    ''' very large TimeSpan.
    ''' </summary>
    Friend lastTrafficTime As DateTime

    ''' <summary>
    ''' Subscribers receive the sender and an EventArgs, and RaiseEvent with no subscribers attached
    ''' does nothing.
    ''' </summary>
    Public Event ReloadPropertyGridAfterRestore As EventHandler(Of EventArgs)

    Public Sub HandleSimulationEvents()
    End Sub

    Public Sub RemoveSimulationEventsHandles()
    End Sub

    ''' <summary>
    ''' The (sender, EventArgs) shape lets AddHandler attach it to any event declared as
    ''' EventHandler.
    ''' </summary>
    Private Sub Model_AirwayRestoreOccured(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Takes SimulationResultEventArgs instead of plain EventArgs, so only an event that carries
    ''' that argument type can be wired to it.
    ''' </summary>
    Private Sub Ventsim_Simulator_Event(ByVal sender As Object, ByVal e As SimulationResultEventArgs)
    End Sub

    Private Sub Simulator_ChangeFanSpeed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Simulator_FanPause(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Simulator_FanStallPause(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Takes ConsolidateNodesEventArgs, so it can only be wired to an event that supplies that
    ''' argument type.
    ''' </summary>
    Private Sub ConsolidateNodes_Event(ByVal sender As Object, ByVal e As ConsolidateNodesEventArgs)
    End Sub

    Private Sub Reset_Simulation(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Takes UpdateSurfaceEleveationEventArgs, so only an event with that argument type can be
    ''' attached here.
    ''' </summary>
    Private Sub Dynamic_Elevation_Update(ByVal sender As Object, ByVal e As UpdateSurfaceEleveationEventArgs)
    End Sub

    ''' <summary>
    ''' Takes UpdateHVACDoorGraphicEventArgs, so it binds only to an event that supplies that
    ''' argument type.
    ''' </summary>
    Private Sub Update_HVAC_Door_Graphic(ByVal sender As Object, ByVal e As UpdateHVACDoorGraphicEventArgs)
    End Sub

    Private Sub Simulator_SimulationStop(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Accept_MW_Settings(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Person_Jumped_Into_Refuge_Chamber(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Person_Jumped_Out_Of_Refuge_Chamber(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Person_Jumped_Into_100ppm(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Person_Jumped_Out_Of_100ppm(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Write_Hotspot_DB(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Fan_Sold_Out(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Check_Proposed_Stop(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Call_Traffic(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CreateSensor(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The colour is passed as a System.Drawing.Color value.
    ''' </summary>
    Private Sub ShowStatusMessage(ByVal message As String, ByVal color As Color)
    End Sub

    Private Sub UpdateSimulationDisplay()
    End Sub

    Private Sub UpdateFanGraphics()
    End Sub

    Private Sub UpdateSensorDisplay()
    End Sub

    Private Sub UpdateTrafficDisplay()
    End Sub

    Private Sub UpdateHotspotDisplay()
    End Sub

    Private Sub UpdateTimeDisplay()
    End Sub

    Private Sub ResetSimulationDisplay()
    End Sub

    Private Sub ClearSimulationDisplay()
    End Sub

    ''' <summary>
    ''' The signature matches the System.Threading.TimerCallback delegate, which receives a single
    ''' Object state argument.
    ''' </summary>
    Private Sub ProcessTimerTick(ByVal state As Object)
    End Sub

    Private Sub StartSimulationTimer()
    End Sub

    Private Sub StopSimulationTimer()
    End Sub

    ''' <summary>
    ''' All three options may be left out; a bare call runs with force False, updateBuffers True and
    ''' updateTerrain False.
    ''' </summary>
    Private Sub RefreshGraphics(Optional ByVal force As Boolean = False, Optional ByVal updateBuffers As Boolean = True, Optional ByVal updateTerrain As Boolean = False)
    End Sub

    Private Sub ClearAreaFires()
    End Sub

    Private Sub Simulator_AreaFireStart(Optional desiredAirwayId As Integer = -1, Optional timeToMaxFire As Double = 0)
    End Sub

    Private Sub Simulator_AreaFireEnd(Optional airwayId As Integer = -1)
    End Sub

    Private Sub Simulator_O2AreaFireKill()
    End Sub

    Private Sub Simulator_AreaFireKilled()
    End Sub

    Private Sub Simulator_AreaFireTurnOff(Optional levelToTurnOff As Integer = 0)
    End Sub

    Private Sub Simulator_AreaFireStartCleanup()
    End Sub

    Private Sub Simulator_AreaFireCycle()
    End Sub

    Private Sub Simulator_AreaFireCycleChangeStageHeatProfile()
    End Sub

    Private Sub Simulator_AreaFireCycleChangeStageOnOff()
    End Sub

    Private Sub Simulator_TrafficResetSolveFlow()
    End Sub

    Private Sub Simulator_TrafficBayVehicleLayerReorg()
    End Sub

    Private Sub Simulator_MoveVehicleOutOfBay()
    End Sub

    ''' <summary>
    ''' Unlike the Private handler Model_AirwayRestoreOccured, this takes no sender or EventArgs, so
    ''' outside code can call it directly.
    ''' </summary>
    Public Sub AirwayRestoreOccured()
    End Sub

End Class
