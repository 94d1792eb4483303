Namespace Global.VentsimObjects

    Partial Public Structure Level
        ''' <summary>The reduced level the level starts at.</summary>
        Public minRL As Single
        ''' <summary>The reduced level the level finishes at.</summary>
        Public maxRL As Single
    End Structure

End Namespace
