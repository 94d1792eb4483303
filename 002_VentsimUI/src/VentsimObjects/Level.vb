Namespace Global.VentsimObjects

    ''' <summary>
    ''' A named elevation level of the model.
    ''' </summary>
    <Serializable()>
    Public Structure Level
        Public name As String
        Public index As Integer
        ''' <summary>The reduced level the level starts at.</summary>
        Public minRL As Single
        ''' <summary>The reduced level the level finishes at.</summary>
        Public maxRL As Single
    End Structure

End Namespace
