' Bundles the settings for one pipe element: material group, pipe data, profile, roughness and res
' attributes, two- and three-way loss data, and records for valves, tank exits, spray nozzles,
' channels, diameter changes and leakage. Sequential layout keeps the fields in declaration order
' in memory.
Imports ZeroFormatter
Imports System.Runtime.InteropServices

<StructLayout(LayoutKind.Sequential)> Public Structure TypePipeParameters
    Public materials As TypePipeGroups
    Public pipe As TypePipeData
    Public profiles As Profile
    Public roughness As TypePipeAttribute
    Public res As TypePipeAttribute
    Public losses As Type2WaysLosses
    Public losses3way As Type3WaysLosses
    Public valve As typeValve
    Public tankExit As typeTankExit
    Public spray As typeSprayNozzle
    Public channel As TypeChannel
    Public diamChange As TypeDiameterChange
    Public leakage As TypePipeLeakage
    ''' <summary>
    ''' Default property indexed by fitting type and way number, so callers write params(type, way)
    ''' to read or set an icon number.
    ''' </summary>
    Default Public Property Icon(type As typeFittingSelect, way As Integer) As Integer
        Get
        End Get
        Set(value As Integer)
        End Set
    End Property
End Structure
