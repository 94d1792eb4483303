Namespace Global.VentsimObjects

    ''' <summary>
    ''' The line an airway runs along, point by point from its start (AirwayInsHelper places the
    ''' airway's icons at its points).
    ''' </summary>
    <Serializable()>
    Public Class Prop
        Public Points As New List(Of QualaTro.vectordbl3)

        Public Function PointAt(index As Integer) As QualaTro.vectordbl3
            Return Points(index)
        End Function
    End Class

    Partial Public Class Airway
        ''' <summary>The line the airway runs along.</summary>
        Public Property PropLine As New Prop
        ''' <summary>The airway's cross-section area.</summary>
        Public Property Area As Double
    End Class

End Namespace

Partial Public Class NoteMineModel

    ''' <summary>
    ''' Adds an icon to the exported icons, making the list when it is still Nothing.
    ''' </summary>
    Public Sub Add(icon As ExportIconObject)
        If iconObjects Is Nothing Then iconObjects = New List(Of ExportIconObject)
        iconObjects.Add(icon)
    End Sub

End Class
