Namespace Global.VentsimObjects

    Partial Public Class Door
        ''' <summary>The door's number in the model.</summary>
        Public Index As Integer
    End Class

End Namespace
