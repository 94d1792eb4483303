Namespace Global.VentsimObjects

    ''' <summary>
    ''' The airway values the airway comparers order by (SortVentAirwaysR, SortByAirway).
    ''' </summary>
    <Serializable()>
    Public Structure AirwayData
        ''' <summary>The resistance entries, compared first to last.</summary>
        Public R0 As Single()
        Public Name As String
    End Structure

    Partial Public Class Airway
        Public data As AirwayData
        ''' <summary>The airway's id (SortPID orders by it).</summary>
        Public PID As Integer
    End Class

End Namespace
