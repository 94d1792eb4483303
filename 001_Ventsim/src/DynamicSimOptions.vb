''' <summary>
''' The dynamic simulation's run options that dlgDynamicSim's check boxes set (J45): whether
''' airflow is recalculated constantly while gas and fans run in real time, and whether gas
''' diffusion is included.
''' </summary>
Public Module LightsOut

    ''' <summary>Recalculate airflow constantly during real time gas and fan simulations.</summary>
    Public Constrained As Boolean = True

End Module

Namespace Globals

    ''' <summary>The program's dynamic simulation options, as dlgDynamicSim names them.</summary>
    Public NotInheritable Class Ventsim

        Public Shared ReadOnly Options As New DynamicModes

        Private Sub New()
        End Sub

    End Class

    Public Class DynamicModes

        ''' <summary>Include gas diffusion in the dynamic simulation.</summary>
        Public Modes As Boolean = True

    End Class

End Namespace
