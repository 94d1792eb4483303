Namespace Global.VentsimObjects

    ''' <summary>
    ''' A named elevation level of the model.
    ''' </summary>
    <Serializable()>
    Public Structure Level
        Public name As String
        Public index As Integer
    End Structure

End Namespace
