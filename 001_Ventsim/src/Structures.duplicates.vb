''' <summary>
''' Declares plain value structures and enums for points, data rows, triangles, simulation settings,
''' text entries and mesh entries, with no methods of their own. Those marked Serializable can be
''' written by .NET serialization along with all their fields. Structures are value types, so
''' assigning one copies its fields. In a default instance, the String and array fields start as
''' Nothing.
''' </summary>
<Serializable()> _
Public Structure CheckPointStructure
    Public point As System.Drawing.Point
    Public isInvalid As Boolean
End Structure

<Serializable()> _
Public Structure DataPoints
    Public PID As Integer
    Public XVal As Double
    Public YVal As Double
    Public ZVal As Double
End Structure

Public Structure DataStrings
    Public PTN As Integer
    Public PVALUE As Integer
    Public XVal As Double
    Public YVal As Double
    Public ZVal As Double
    Public Colour As Integer
End Structure

Public Structure DataTriangles
    Public PID1 As Integer
    Public PID2 As Integer
    Public PID3 As Integer
    Public Triangle As Integer
    Public Colour As Integer
End Structure

''' <summary>
''' Stop sits in brackets because it is a Visual Basic keyword.
''' </summary>
Public Enum DirectXTimer
    Reset = 0
    Start = 1
    [Stop] = 2
    Advance = 3
    GetAbsoluteTime = 4
    GetApplicationTime = 5
    GetElapsedTime = 6
    GetElapsedTime2 = 7
End Enum

''' <summary>
''' Numbering starts at 1, so the default value 0 of a MoveTypes variable matches no member.
''' </summary>
Public Enum MoveTypes
    singlenode = 1
    multinode = 2
    singlebranch = 3
    multibranch = 4
End Enum

<Serializable()> _
Public Structure NodePoint
    Public Inlet As Integer
    Public Outlet As Integer
End Structure

Public Structure TypeFlags
    Public propertiesLoaded As Boolean
    Public editBoxState As String
    Public errorLoad As Boolean
End Structure

''' <summary>
''' completed is 0, so a fresh TypeFuseEnd variable reads as completed.
''' </summary>
Public Enum TypeFuseEnd
    completed = 0
    inlet = 1
    outlet = 2
End Enum

Public Structure TypeSimulation
    Public numberOfMeshes As Integer
    Public meshCheckTypeFlag As Integer
    Public smokeAccumulate As Boolean
    Public convergencePercentage As Single
    Public fanAdjustmentFactor As Single
    Public recirculationMinQValue As Single
    Public recirculationMinQRatio As Single
    Public meshCorrectionFactor As Single
End Structure

Public Structure TypeStringValues
    Public name As String
    Public value As Single
    Public flag As Boolean
End Structure

''' <summary>
''' normal is 0, which is also the value of an unset enumMeshTypes variable.
''' </summary>
Public Enum enumMeshTypes
    normal = 0
    fixed = 1
    blocked = 2
End Enum

<Serializable()> _
Public Structure fileDefaultType
    Public walltype As VentsimObjects.AirAttribute()
    Public restype As VentsimObjects.AirAttribute()
    Public shocktype As VentsimObjects.AirAttribute()
End Structure

Public Structure flightVelocityType
    Public flyFlag As Boolean
    Public flyVelocity As Single
    Public flyTilt As Single
End Structure

''' <summary>
''' TextSortHiLow and TextSortLowHi compare values of this type.
''' </summary>
Public Structure indexTextStructure
    Public index As Integer
    Public text As String
    Public multiItems As Integer
End Structure

''' <summary>
''' The values run from 0 to 7 without gaps, so each stored Integer in that range maps straight back
''' to a member.
''' </summary>
Public Enum measureMethod
    direct = 0
    shortestPathAny = 1
    leastResistance = 2
    freeSplit = 3
    shortestPathHorizontal = 4
    shortestPathDuct = 5
    escapeRouteSingle = 6
    escapeRouteAll = 7
End Enum

Public Enum measuringType
    dragging = 0
    clicking = 1
End Enum

''' <summary>
''' ResSort is the IComparer(Of meshStructure) that orders these entries.
''' </summary>
Public Structure meshStructure
    Public index As Integer
    Public resistance As Single
End Structure
