' Declares the editable records for spray nozzles, tank exits and valves. The Epx attributes tag
' members for editing and list display, while the ZeroFormattable structures give members numbered
' Index keys that fix their serialized slots. Alongside catalogue values such as size, maximum
' pressure and cost, typeValve holds resistance, pressure, opening and entry, dummy and exit pipe
' numbers.
Imports ZeroFormatter


<Epx.EpxClass("SprayNozzles", "SprayNozzles")>
Public Class typeSprayNozzle
    <Epx.EpxProperty("Edit")> Public Property name As String
    <Epx.EpxProperty("Edit")> Public Property size As Single
    <Epx.EpxProperty("Edit")> Public Property dischargeCoeficient As Double
    <Epx.EpxProperty("Edit",,, 0)> Public Property dischargeFlow As Single
    <Epx.EpxProperty("Edit")> Public Property minPressure As Single
    <Epx.EpxProperty("Edit")> Public Property maxPressure As Single
    <Epx.EpxProperty("Edit")> Public Property cost As Single
    Public icon As Integer
    Public sortOrder As Integer
End Class

<ZeroFormattable>
Public Structure typeTankExit
    Public Enum TypeTankExitShape
        rounded = 0
        angled = 1
        edged = 2
        more = 3
    End Enum

    ''' <summary>
    ''' Four labels, one per TypeTankExitShape value in enum order, so a shape value can index this
    ''' array, for example edged = 2 gives "Sharp edged".
    ''' </summary>
    Public Shared typeDescriptions As String() = {"Rounded", "Angled", "Sharp edged", "More"}
    ''' <summary>
    ''' ListInt names the shared typeDescriptions array by string, so keep the two in step when
    ''' renaming either.
    ''' </summary>
    <Epx.EpxProperty("string",,, 0)> <Epx.ListInt("typeDescriptions")> <[Index](0)> Public Property name As String
    <[Index](1)> <Epx.EpxProperty("Edit")> Public Property Kvalue As Single
    <[Index](2)> <Epx.EpxProperty("ComBox")> Public Property Type As TypeTankExitShape
    <[Index](3)> Public Property ratio As Single
End Structure



<Epx.EpxClass("Valve", "Valves")>
<ZeroFormattable>
Public Structure typeValve
    Public Enum valveSelection
        gateBasic = 0
        ballBasic = 1
        globeBasic = 2
        checkBasic = 3
        filterBasic = 4
        straightBasic = 5
        ballTbl = 6
        gateTbl = 7
        globeTbl = 8
        checkBallTbl = 9
        checkVertDiskTbl = 10
        CheckTiltDiskTbl = 11
        checkSwingTbl = 12
        cone = 13
        plug = 14
        butterfly = 15
        user = 16
    End Enum

    ''' <summary>
    ''' The first five labels make up typeControl and the last five make up typeAuto.
    ''' </summary>
    Public Shared typeDescriptions As String() = {"Cone", "Plug", "Butterfly", "More", "Gate", "Ball", "Globe", "Check", "Filter", "Straight"}
    Public Shared typeControl As String() = {"Cone", "Plug", "Butterfly", "More", "Gate"}
    Public Shared typeAuto As String() = {"Ball", "Globe", "Check", "Filter", "Straight"}

    ''' <summary>
    ''' Index keys here are not in declaration order and skip 4, 11, 13 and 14; each key fixes a
    ''' serialized slot, so keep existing numbers when adding members.
    ''' </summary>
    <[Index](0)> <Epx.EpxProperty("string", "Type",, 0)> <Epx.ListInt("typeDescriptions")> Public Property type As valveSelection
    <[Index](1)> <Epx.EpxProperty("Edit")> Public Property size As Single
    <[Index](2)> <Epx.EpxProperty("Edit")> Public Property maxPressure As Single
    <[Index](3)> <Epx.EpxProperty("Edit")> Public Property cost As Single
    <[Index](7)> Public Property resistance As Double
    <[Index](8)> Public Property pressure As Double
    <[Index](6)> Public Property setPressure As Double
    <[Index](10)> Public Property factor As Single
    ''' <summary>
    ''' Members from here on that have no Index attribute carry no serialization key.
    ''' </summary>
    Public Property name As String
    Public Property note As String
    Public sort As Integer
    Public Property fixValue As Boolean

    Public icon As Integer
    <[Index](5)> Public Property Kv As Double
    <[Index](15)> Public Property KvAtOpening As Double
    Public status As statusCheck

    Public entryPipe As Integer
    Public dummyPipe As Integer
    Public exitPipe As Integer

    <[Index](9)> Public Property ratio As Double
    Public Property fixFlow As Double
    <[Index](12)> Public Property opening As Single

    Public fullyOpen As Boolean
End Structure
