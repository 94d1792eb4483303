Namespace Global.VentsimObjects

    ''' <summary>
    ''' One airway (branch) of the model's network.
    ''' </summary>
    <Serializable()>
    Public Class Airway
    End Class

End Namespace
