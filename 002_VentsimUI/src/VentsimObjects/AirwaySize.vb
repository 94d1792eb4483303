Namespace Global.VentsimObjects

    ''' <summary>
    ''' The size of an airway, as copied between airways by copyBy.
    ''' </summary>
    <Serializable()>
    Public Class AirwaySize
    End Class

End Namespace
