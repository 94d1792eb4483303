Public Class TypeMeshLoops

    Public type As enumMeshTypes
    Public baseFlowIndex As typeAirwayDirection
    Public baseFlowAmount As Double


    'given fan sections of pressures and surfaces airways ...are these constant or variable flow
    Public surface As Boolean
    Public isFan As Boolean
    'List of airways present in the loop
    Public mesh As List(Of typeAirwayDirection)

    ''' <summary>
    ''' mesh has no initialiser, so it stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()

    End Sub

End Class
