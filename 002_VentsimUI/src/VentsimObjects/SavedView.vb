Namespace Global.VentsimObjects

    ''' <summary>
    ''' A view of the model saved under a name.
    ''' </summary>
    <Serializable()>
    Public Class SavedView
    End Class

End Namespace
