Namespace Global.VentsimObjects

    ''' <summary>
    ''' A fan of the model's fan library (clsManagerAction.CreateFanInfo reads one).
    ''' </summary>
    Public Class Fan
    End Class

    ''' <summary>
    ''' What a fan list shows of one fan (clsManagerAction.GetFanList).
    ''' </summary>
    Public Class FanInfo
    End Class

End Namespace
