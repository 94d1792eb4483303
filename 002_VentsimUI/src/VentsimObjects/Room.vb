Namespace Global.VentsimObjects

    ''' <summary>
    ''' A room of the model (clsManagerAction.CreateRoom, CalculateRoomVolume).
    ''' </summary>
    Public Class Room
    End Class

    ''' <summary>
    ''' A door of the model; its exit door is drawn as a CyreVan.Door (clsManagerAction.CreateDoor,
    ''' SetExitDoor).
    ''' </summary>
    Public Class Door
    End Class

End Namespace
