Namespace Global.VentsimObjects

    ''' <summary>A model stage: the name and description that frmStages.StageDefinition compares and copies back.</summary>
    Public Class StageLayer
        Public name, description As String
    End Class

End Namespace
