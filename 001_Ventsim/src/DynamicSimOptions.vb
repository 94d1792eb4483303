''' <summary>
''' The dynamic simulation's run options that dlgDynamicSim's check boxes set: whether
''' airflow is recalculated constantly while gas and fans run in real time, and whether gas
''' diffusion is included.
''' </summary>
Public Module LightsOut

    ''' <summary>Recalculate airflow constantly during real time gas and fan simulations.</summary>
    Public Constrained As Boolean = True

End Module

''' <summary>The program's global objects, as the dialogs name them (Globals.Ventsim.Options).</summary>
Public NotInheritable Class Globals

    Public Shared ReadOnly Ventsim As New GlobalProgram

    Private Sub New()
    End Sub

End Class

''' <summary>The running program: its simulation options.</summary>
Public Class GlobalProgram
    Public ReadOnly Options As New DynamicModes
End Class

Public Class DynamicModes

    ''' <summary>Include gas diffusion in the dynamic simulation.</summary>
    Public Modes As Boolean = True

End Class
