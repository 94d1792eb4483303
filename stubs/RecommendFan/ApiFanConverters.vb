' Stand-in for the RecommendFan assembly: the conversion of a service fan record into the form the
' fan dialogs show.
Namespace RecommendFan

    Public NotInheritable Class ApiFanConverters
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The record as the dialogs show it: a copy (so the service's record is left as it was) whose
        ''' curve runs in ascending flow, without points of negative flow.
        ''' </summary>
        Public Shared Function ConvertFanToGUI(fan As ApiFan) As ApiFan
            If fan Is Nothing Then Return Nothing
            Dim gui As ApiFan = fan.Copy()
            Dim curve As PerformanceCurve = gui.performanceCurves
            If curve IsNot Nothing AndAlso curve.points IsNot Nothing Then
                curve.points = curve.points.Where(Function(p) p.flowRate >= 0).OrderBy(Function(p) p.flowRate).ToList()
            End If
            Return gui
        End Function
    End Class

End Namespace
