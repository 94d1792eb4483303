Namespace Global.VentsimObjects

    ''' <summary>
    ''' A room of the model (clsManagerAction.CreateRoom, CalculateRoomVolume).
    ''' </summary>
    Public Class Room
        Public ObjectName As String
        ''' <summary>The room's row in the simulation's current data.</summary>
        Public DataIndex As Integer

        Public Function CurrentDataIndex() As Integer
            Return DataIndex
        End Function
    End Class

    ''' <summary>
    ''' A door of the model; its exit door is drawn as a CyreVan.Door (clsManagerAction.CreateDoor,
    ''' SetExitDoor).
    ''' </summary>
    Public Class Door
        ''' <summary>The door's number in the model.</summary>
        Public Index As Integer
    End Class

End Namespace
