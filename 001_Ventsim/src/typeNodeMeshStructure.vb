' connectedAirwaysUp is a List reference that is Nothing in a new instance until assigned, and
' copying the structure shares the same list.
Imports ceometric.Linesegment
Imports SharpDX

Public Structure typeNodeMeshStructure
    Public connectedAirwaysUp As List(Of Integer)
    Public connectedAirwayDown As typeAirwayDirection
    Public connectedNodeDown As Integer
    Public tree As Integer
    Public included As Boolean
End Structure
