Namespace Global.VentsimGraph

    ''' <summary>
    ''' The start of an escape route, as the control events add it (clsManagerControlEvent.AddEscapeRoute).
    ''' </summary>
    Public Class EscapeFrom
    End Class

End Namespace
