''' <summary>
''' Pairs an airway index with an integer direction value.
''' </summary>
Public Structure typeAirwayDirection
    Public Index As Integer
    Public Direction As Integer

    Public Sub New(ByVal ind As Integer, ByVal dir As Integer)

    End Sub


End Structure
