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
''' <summary>
''' This is a structure, so items read from mesh are copies, and changing one needs writing it back.
''' </summary>
Public Structure typeAirwayDirection
    Public Index As Integer
    Public Direction As Integer

    Public Sub New(ByVal ind As Integer, ByVal dir As Integer)

    End Sub


End Structure
