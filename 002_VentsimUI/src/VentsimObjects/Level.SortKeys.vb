Namespace Global.VentsimObjects

    ''' <summary>
    ''' The level values SortLevels orders by.
    ''' </summary>
    <Serializable()>
    Public Structure LevelData
        ''' <summary>The reduced-level entries, compared first to last.</summary>
        Public Rlevel As Single()
    End Structure

    Partial Public Structure Level
        Public data As LevelData
    End Structure

End Namespace
