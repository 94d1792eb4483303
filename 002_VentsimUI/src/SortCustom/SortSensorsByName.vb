' Orders sensors by SensorName using culture-sensitive, case-sensitive String.Compare, where
' Nothing sorts first.
Imports QualaTro

Namespace SortCustom

    Public Class SortSensorsByName
        Public Function Compare(x As TypeVentsimSensor, y As TypeVentsimSensor) As Integer
            Return String.Compare(x.SensorName, y.SensorName)
        End Function
    End Class
End Namespace
