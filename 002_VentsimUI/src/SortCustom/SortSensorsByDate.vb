' Orders sensors oldest first by SensorDate; pass AddressOf Compare as a Comparison.
Imports QualaTro

Namespace SortCustom

    Public Class SortSensorsByDate
        Public Function Compare(x As TypeVentsimSensor, y As TypeVentsimSensor) As Integer
            Return Date.Compare(x.SensorDate, y.SensorDate)
        End Function
    End Class

End Namespace
