Namespace Global.VentsimObjects

    ''' <summary>
    ''' A named elevation level of the model.
    ''' </summary>
    <Serializable()>
    Public Class Level
    End Class

End Namespace
