Namespace Global.VentsimSimulation

    ''' <summary>
    ''' The sensor simulation the simulator events follow (SimulatorUIEvents); nothing reads its
    ''' members yet.
    ''' </summary>
    Public Class SensorSimulation
    End Class

    ''' <summary>
    ''' The state of a running dynamic simulation (SimulatorUIEvents); nothing reads its members yet.
    ''' </summary>
    Public Class DynamicSimulationState
    End Class

    ''' <summary>A simulation run has given a result.</summary>
    Public Class SimulationResultEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>The network's nodes were consolidated.</summary>
    Public Class ConsolidateNodesEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>A dynamic simulation changed the surface elevation.</summary>
    Public Class UpdateSurfaceEleveationEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>A dynamic simulation changed an HVAC door, whose graphic must follow.</summary>
    Public Class UpdateHVACDoorGraphicEventArgs
        Inherits EventArgs
    End Class

End Namespace
