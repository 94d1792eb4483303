' Pairs an incoming and an outgoing gas mixture for an airway with a start and end time, a
' weighting, and maximum and average figures for DPM, CO and NO2 concentrations.
' UpdateDynamicDPMData receives one reading of each of the three together with a data-point count.
' The private RunningAverage helper takes the current average, a new value and a count.
Imports QualaTro.AirExplosion

Public Class TypeGasInAirway
    Implements ICloneable

    Public Property GasesIn As TypeGasManager
    Public Property GasesOut As TypeGasManager
    ''' <summary>
    ''' The property initializer makes this True on every new instance.
    ''' </summary>
    Public Property adjusted As Boolean = True
    Public Property TimeStart As Single
    Public Property TimeEnd As Single
    Public Property Weighting As Single
    Public Property DPMDynamicMaximum As Single
    Public Property DPMDynamicAverage As Single
    Public Property CODynamicMaximum As Single
    Public Property CODynamicAverage As Single
    Public Property NO2DynamicMaximum As Single
    Public Property NO2DynamicAverage As Single
    ''' <summary>
    ''' A public array field rather than a property, so callers index or replace it directly.
    ''' </summary>
    Public gasPrevious() As TypeGasManager

    Sub New(ByVal enterVolume As Double)
    End Sub
    Public Sub UpdateDynamicDPMData(ByVal dpmConcentration As Double, ByVal coConcentration As Double, ByVal no2Concentration As Double, ByVal NoOfDataPoints As Integer)
    End Sub
    Private Function RunningAverage(ByVal average As Single, ByVal value As Double, ByVal count As Integer) As Single
    End Function

    Public Function AverageVolumeFlowOfComponent(gasType As gasNames, quantity As Double) As Single
    End Function
    Public Function AverageMassFlowOfComponent(gasType As gasNames, quantity As Double, pressure As Double, temperature As Double, density As Double) As Single
    End Function

    ''' <summary>
    ''' Returns Object to satisfy ICloneable, so callers must cast the result back to
    ''' TypeGasInAirway before using its members.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
    End Function
End Class
