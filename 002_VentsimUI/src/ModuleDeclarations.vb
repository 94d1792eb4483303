' Declares the shared data types the UI code passes around: path-search progress records, license
' text, render and display flag sets, fan and combo lists, copy and undo records, mouse state and
' small geometry values. Most types only hold fields; the few with logic pack and unpack their
' fields (license text, undo integer arrays), test or reset whole flag sets, or convert
' coordinates and scaled values. Flag structures give one method that reports whether any flag of
' interest is raised, and others that raise or clear many flags together. typePathProgress reads
' VentsimModel node counts when it builds a fresh bit set, so its size follows the model at
' construction time.
Imports System.Runtime.InteropServices
Imports QualaTro
Imports VentsimObjects

''' <summary>
''' Progress record for one branch of a path search: the nodes visited in order, the distance so
''' far, a per-node visited bit set, and a flag marking the branch as abandoned.
''' </summary>
Public Class typePathProgress
    Public distance As Double
    ''' <summary>
    ''' Indexed by node number; a set bit marks a node already on this path, giving a constant-time
    ''' visited check instead of scanning the path list.
    ''' </summary>
    Public nodeExists As BitArray
    Public killPath As Boolean
    ''' <summary>
    ''' Ordered node numbers; the last entry is the node the path currently ends at.
    ''' </summary>
    Public path As List(Of Int32)

    Public Sub AddDistance(distanceValue As Double)
        distance += distanceValue
    End Sub

    Sub New()
    End Sub

    ''' <summary>
    ''' The list passed in is stored by reference, not copied, so later changes by the caller show
    ''' up in this path. Passing oldBits lets a branch start from its parent's visited set.
    ''' </summary>
    Sub New(myPath As List(Of Int32), initialDistance As Double, Optional oldBits As BitArray = Nothing)
        path = myPath
        distance = initialDistance
        killPath = False
        If oldBits Is Nothing Then
            ' The set is made 50 bits longer than the node count, so node indices up to
            ' NumberOfNodes + 49 can be flagged without going out of range.
            nodeExists = New BitArray(VentsimModel.NumberOfNodes + 50)
            For counter As Int64 = VentsimModel.FirstNodeIndex To VentsimModel.NumberOfNodes + 25
                nodeExists(counter) = False
            Next
        Else
            ' Cloning gives the branch its own bits, so marking nodes here leaves the parent
            ' path's visited set unchanged.
            nodeExists = CType(oldBits.Clone, BitArray)
        End If
    End Sub

    Function GetLastMember() As Integer
        ' Throws ArgumentOutOfRangeException on an empty path, because path.Count - 1 is then -1.
        Return path(path.Count - 1)
    End Function

    Function GetLastIndex() As Integer
        ' Returns -1 for an empty path.
        Return path.Count - 1
    End Function
End Class
''' <summary>
''' Current license status
''' </summary>
<Serializable>
Public Structure NetworkLicenseInfo
    Dim computer As String
    Dim validDate As Date
    Dim owner As String
    Dim loaned As Boolean

    ''' <summary>
    ''' Every value is wrapped in single quotes, so FromString can recover them by their position
    ''' after a split on the quote character.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return "loaned computer='" & computer & "' validDate='" & validDate.ToString & "' owner='" & owner & "' loaned='" & loaned.ToString & "'"
    End Function

    Public Sub FromString(inputString As String)
        ' Splitting on the quote puts the values at odd positions. For "loaned computer='A'
        ' validDate='D' owner='O' loaned='True'", the pieces are [loaned computer=, A, validDate=,
        ' D, owner=, O, loaned=, True, empty], so index 1 is the computer, 3 the date, 5 the owner
        ' and 7 the flag. A quote inside any value shifts these positions.
        Dim splitString As String() = inputString.Split("'")
        computer = splitString(1)
        ' CDate parses with the current culture, matching the culture Date.ToString used when the
        ' text was written; text written under another culture may not parse.
        validDate = CDate(splitString(3))
        owner = splitString(5)
        loaned = CBool(splitString(7))
    End Sub
End Structure

Public Class TypeRecentData

    Public colorItem As Integer
    Public textItem As Integer
    Public linked As Boolean

    Sub New(colour As Integer, text As Integer, link As Boolean)
        colorItem=colour
        textitem = text
        linked = link
    End Sub

    ''' <summary>
    ''' Equal when all three fields match. An argument of another type makes CType throw, and
    ''' Nothing makes the first field read fail.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        Dim other As TypeRecentData = CType(obj, TypeRecentData)
        Return colorItem = other.colorItem AndAlso
               textItem = other.textItem AndAlso
               linked = other.linked
    End Function

End Class

''' <summary>
''' Data from Ventsim Program.
''' </summary>
<Serializable>
Public Structure VentsimResult
    Public result As Boolean
    Public errorMessage As String
    ''' <summary>
    ''' The message defaults to an empty string rather than Nothing.
    ''' </summary>
    Public Sub New(resultID As Boolean, Optional messageID As String = "")
        result = resultID
        errorMessage = messageID
    End Sub
End Structure

''' <summary>
''' Dataupdate stream for rendering thread
''' </summary>
<Serializable>
Public Structure TypeRenderQueue
    'Schedule Rendering steps
    Public renderFrame As Boolean
    Public renderFrames As Integer
    Public lastAvailableWindow As Integer
    Public reArrange As Boolean 'if monitor proportion has changed it is necessary to build window to reposition objects.
    Public comboUpdate As Boolean 'new combo box choices as the result of changes in 
    Public reBuildGraphics As Integer
    Public reVisible As Integer
    Public reColour As Integer
    Public reSize As Integer
    Public reSet As Boolean
    Public UpdateLiveView As Boolean
    Public UpdateAirType As Boolean
    Public UpdateLevels As Boolean
    Public UpdatePLayers As Boolean
    Public UpdateSLayers As Boolean
    Public UpdateRLayers As Boolean
    Public UpdateLegends As Boolean
    Public UpdateAnimationButton As Boolean
    Public UpdateStageFlag As Boolean
    Public UpdateStageCombo As Boolean
    Public UpdateSliders As Boolean
    Public UpdateTransparency As Boolean
    Public UpdateLicense As Boolean
    Public hideText2D As Boolean
    Public hideText3D As Boolean
    Public printFlag As Boolean
    Public RebuildOrientationArrows As Boolean

    ''' <summary>
    ''' True if any listed flag is raised. The Integer requests count only at exactly 1; 0 or any
    ''' other value does not. renderFrames, lastAvailableWindow, hideText2D, hideText3D and
    ''' printFlag are not checked, so setting only these does not make an update required.
    ''' </summary>
    Public Function UpdateRequired() As Boolean
        Return renderFrame _
            Or reArrange _
            Or comboUpdate _
            Or reBuildGraphics = 1 _
            Or reVisible = 1 _
            Or reColour = 1 _
            Or reSize = 1 _
            Or reSet _
            Or UpdateLiveView _
            Or UpdateLevels _
            Or UpdatePLayers _
            Or UpdateSLayers _
            Or UpdateRLayers _
            Or UpdateLegends _
            Or UpdateStageFlag _
            Or UpdateStageCombo _
            Or UpdateSliders _
            Or UpdateTransparency _
            Or UpdateLicense _
            Or UpdateAirType _
            Or UpdateAnimationButton _
            Or RebuildOrientationArrows
    End Function

    ''' <summary>
    ''' Lowers every request that UpdateRequired checks and zeroes renderFrames.
    ''' lastAvailableWindow, hideText2D, hideText3D and printFlag keep their values across a clear.
    ''' </summary>
    Public Sub UpdateClear()
        reBuildGraphics = 0
        reVisible = 0
        reColour = 0
        reSize = 0
        renderFrames = 0
        UpdateRLayers = False
        UpdatePLayers = False
        UpdateSLayers = False
        UpdateLegends = False
        UpdateAnimationButton = False
        UpdateStageFlag = False
        UpdateStageCombo = False
        UpdateTransparency = False
        UpdateSliders = False
        UpdateAirType = False
        UpdateLevels = False
        UpdateLicense = False
        UpdateLiveView = False
        RebuildOrientationArrows = False
        reSet = False
        renderFrame = False
        reArrange = False
        comboUpdate = False
    End Sub
End Structure

''' <summary>
''' Binary Structure for Fence Data
''' </summary>
<Serializable>
Public Structure BinaryStructure
    Public PID As Integer 'monitor point ID
    Public PTN As Integer 'monitor point type
    Public XP As Integer 'X Position
    Public YP As Integer 'Y Position
    Public ZP As Integer 'Z Position
    Public TRIANGLE As Integer 'TriangleType
    Public PID1 As Integer 'Surface point ID 1
    Public PID2 As Integer 'Surface point ID 2
    Public PID3 As Integer 'Surface point ID 3
    Public COLORNUM As Integer 'colour number (from ventsim colours)
    Public PVALUE As Integer 'Point Value (not in binary)

    ''' <summary>
    ''' Sets only the point ID; every other field is zeroed, as in a default structure.
    ''' </summary>
    Sub New(initial As Integer)
        PID = initial
        PTN = 0 'monitor point type
        XP = 0 'X Position
        YP = 0 'Y Position
        ZP = 0 'Z Position
        TRIANGLE = 0 'TriangleType
        PID1 = 0 'Surface point ID 1
        PID2 = 0 'Surface point ID 2
        PID3 = 0 'Surface point ID 3
        COLORNUM = 0 'colour number (from ventsim colours)
        PVALUE = 0 'Point Value (not in binary)
    End Sub

End Structure

''' <summary>
''' Structure of data for a single gas element
''' </summary>
<Serializable>
Public Structure TypeGasElement

    Public ShortName As String
    Public Unit As uT
    Public Density As Single
    Public Decimals As String
    Public UnitShift As Integer
    Public ConcentrationAtm As Double

    ''' <summary>
    ''' Copies each argument into the matching field with no conversion or checks.
    ''' </summary>
    Sub New(enterShortName As String, enterUnit As uT, enterDensity As Single, enterDecimals As String,
            enterUnitShift As Integer, StandardConcentration As Double)
        ShortName = enterShortName
        Unit = enterUnit
        Density = enterDensity
        Decimals = enterDecimals
        UnitShift = enterUnitShift
        ConcentrationAtm = StandardConcentration
    End Sub
End Structure

''' <summary>
''' Boolean update flags for different visualisation aspects
''' </summary>
Public Structure typeDisplayUpdate
    Public graphics As Boolean
    Public icons As Boolean
    Public arrows As Boolean
    Public background As Boolean
    Public text As Boolean
    Public nodes As Boolean
    Private Dxf_ As Boolean
    Public grid As Boolean
    Public fence As Boolean
    Public cursor As Boolean
    Public explosion As Boolean
    Public hvac As Boolean
    Public hvacArrows As Boolean
    Public flashing As Boolean
    ''' <summary>
    ''' When the Debug constant is not defined, the getter always returns True whatever was set. In
    ''' that case Present is always True, and None cannot lower this flag.
    ''' </summary>
    Public Property dxf As Boolean
        Get
            #If Debug Then
            Return Dxf_
            #Else
            Return true
            #End If
        End Get
        Set(value As Boolean)
            Dxf_ = value
        End Set
    End Property

    ''' <summary>
    ''' Raises the six graphics-related flags and leaves text, nodes, grid, fence, cursor, hvac,
    ''' hvacArrows and flashing as they were.
    ''' </summary>
    Public Sub GraphicsItems()
        graphics = True
        icons = True
        arrows = True
        background = True
        dxf = True
        explosion = True
    End Sub

    ''' <summary>
    ''' True if any single flag is raised, with dxf read through its property.
    ''' </summary>
    Public Function Present() As Boolean
        Return graphics Or icons Or arrows Or background Or text Or nodes Or dxf Or grid Or fence Or cursor Or explosion Or hvac Or hvacArrows Or flashing
    End Function

    ''' <summary>
    ''' With includingDXF False, dxf keeps its current value instead of being lowered.
    ''' </summary>
    Public Sub All(Optional includingDXF As Boolean = True)
        graphics = True
        icons = True
        arrows = True
        background = True
        text = True
        nodes = True
        If includingDXF Then dxf = True
        grid = True
        fence = True
        cursor = True
        explosion = True
        hvac = True
        hvacArrows = True
        flashing = True
    End Sub

    ''' <summary>
    ''' Lowers every flag, subject to the dxf getter rule above.
    ''' </summary>
    Public Sub None()
        graphics = False
        icons = False
        arrows = False
        background = False
        text = False
        nodes = False
        dxf = False
        grid = False
        fence = False
        cursor = False
        explosion = False
        hvac = False
        hvacArrows = False
        flashing = False
    End Sub
End Structure

Public Structure typeManualSet
    Public Flag As Boolean
    Public Sub Reset()
        Flag = false
    End Sub
End Structure

Public Structure TypeFanList
    Implements IComparer(Of TypeFanList)
    Public FanType As String
    Public FanVariations As List(Of object)

    ''' <summary>
    ''' Returns the position of the first variation equal to index, or -1 when none matches. The
    ''' list must be created first, because Count is read on it.
    ''' </summary>
    Public Function ContainsFan(index As Integer) As Integer
        For counter = 0 To FanVariations.Count - 1
            ' Elements are typed Object, so each comparison with the Integer is late-bound.
            If index = FanVariations(counter) Then
                Return counter
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' An instance of this structure can serve as its own comparer, for example passed to
    ''' List.Sort, to order fan lists alphabetically by FanType with invariant-culture rules.
    ''' </summary>
    Public Function Compare(x As TypeFanList, y As TypeFanList) As Integer Implements IComparer(Of TypeFanList).Compare
        Return String.Compare(x.FanType, y.FanType, StringComparison.InvariantCulture)
    End Function

    Public Overrides Function ToString() As String
        Return FanType
    End Function
End Structure

Public Structure TypeComboArray
    Implements IComparer(Of TypeComboArray)
    Public data As Single
    Public text As String()
    ''' <summary>The name and raw data path SortCustom.SortTypeComboArray orders by.</summary>
    Public Name, RawDataPath As String

    ''' <summary>
    ''' Orders entries by data in ascending order; the text arrays play no part.
    ''' </summary>
    Public Function Compare(x As TypeComboArray, y As TypeComboArray) As Integer Implements IComparer(Of TypeComboArray).Compare
        Return x.data.CompareTo(y.data)
    End Function

    ''' <summary>
    ''' Name and RawDataPath stay Nothing after this constructor.
    ''' </summary>
    Sub New(_time As Single, _strings As String())
        data = _time
        text = _strings
    End Sub
End Structure

Public structure ComboFlags
    public airtype As Boolean
    public favType As Boolean
    public heatEvent As Boolean
    public combustionType As Boolean
    public rockType As Boolean
    public resType As Boolean
    public kType As Boolean
    public leakType As Boolean
    public ductType As Boolean
    public wetType As Boolean
    public shockType As Boolean
    public pLayerType As Boolean
    public sLayerType As Boolean
    public heatType As Boolean
    public fanType As Boolean
    public regulatorType As Boolean
    public filterType As Boolean
    public vehicleType As Boolean
    public explosiveType As Boolean
    public doorType As Boolean
    public shapeType As Boolean
    public tunnelType As Boolean
    public sensorType As Boolean
    public gasType As Boolean
    public roomActivityType As Boolean

    ''' <summary>
    ''' Raising every flag, not clearing them, is what "reset" means here, so each combo category is
    ''' marked for refilling.
    ''' </summary>
    public Sub Reset()
        airtype = true
        favType = true
        heatEvent = true
        combustionType = true
        rockType = true
        resType = true
        kType = true
        leakType = true
        ductType = true
        wetType = true
        shockType = true
        pLayerType = true
        sLayerType = true
        heatType = true
        fanType = true
        regulatorType = true
        filterType = true
        vehicleType = true
        explosiveType = true
        doorType = true
        shapeType = true
        tunnelType = true
        sensorType = true
        gasType = true
        roomActivityType = true
    end sub
End Structure

''' <summary>
''' Copy by structure of data required for model changes
''' </summary>
Public Class copyBy
    Public cloned As Boolean
    Public sizeVal As AirwaySize
    Public wallVal As Single
    Public wallType As Int16
    Public resVal As Single
    Public resType As Integer
    Public resOrifice As Single
    Public resRegulatorType As Integer
    Public resRegulatorTarget As Integer
    Public resRegulatorOpening As Single
    Public shockVal As Single
    Public shockType As Int16
    Public lengthVal As Single
    Public lengthType As Boolean
    Public airType As Int16
    Public primaryVal As Int16
    Public sencondaryVal As Int16
    Public dataDisplayVal As Boolean
    Public dataDisplayDataBox As UInt16
    Public dataDisplayDataBoxPosition As FavouritePosition
    Public heatType As Int16
    Public heatActive As Boolean
    Public textAirwayVal As String
    Public textAirwayNodeEntryVal As String
    Public textAirwayNodeExitVal As String
    Public rocktype As Int16
    Public AgeInYears As Double
    Public AgeOutYears As Double
    Public tunnelType As Int16
    Public notes As String
    Public excluded As Boolean
    Public gasMix As TypeGasManager
    Public pqL As Single
    Public pqP As Single
    Public pqQ As Single
    Public pqRes As Integer
    Public pqActive As Boolean
    Public pqLengthType As Boolean
    Public stage As Int64

    ''' <summary>
    ''' Writes only the size, wall and length values, so two records that differ in any other field
    ''' can give the same text.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return "<CopyBy>" _
            & "<sizeVal>" & sizeVal.ToString & "</sizeVal>" _
            & "<wallVal>" & wallVal.ToString & "</wallVal>" _
            & "<lengthVal>" & lengthVal.ToString & "</lengthVal>" _
            & "</CopyBy>"
    End Function
End Class

''' <summary>
''' undo data structure
''' </summary>
''' <remarks>fixed size of undoStructure in bytes MUST be changed if the number of bytes required to store data changes</remarks>
<Serializable()>
Public Structure undoStructure
    Public airwayNo As Integer 'airway number affected by the undo
    Public type As undoTypes 'type of data saved in undostructure
    Public recordNumber As Integer ' record number of airway
    Public undoStep As Integer 'undo step number
    Public undoMessage As undoDescriptionTypes 'undo Description
    ''' <summary>
    ''' The element order here must match the indices that putArray reads, and the count of five
    ''' must match the 5 in SizeOf.
    ''' </summary>
    Public Function getArray() As Integer()
        Return {airwayNo, type, recordNumber, undoStep, undoMessage} 'sizeof array *must* match value in sizeOf()
    End Function
    ''' <summary>
    ''' Needs an array of at least five elements. Positions 1 and 4 are cast back to their enum
    ''' types without a range check.
    ''' </summary>
    Public Sub putArray(myArray As Integer())
        airwayNo = myArray(0)
        type = CType(myArray(1), undoTypes)
        recordNumber = myArray(2)
        undoStep = myArray(3)
        undoMessage = CType(myArray(4), undoDescriptionTypes)
    End Sub

    ''' <summary>
    ''' Bytes for a full set of undo records of one airway: records per airway × 5 Int32 fields × 4
    ''' bytes. For example, a limit of 10 gives 10 × 5 × 4 = 200 bytes.
    ''' </summary>
    Public Shared Function SizeOf() As Integer
        Return CONST_MAX_UNDO_PER_AIRWAY * 5 * Marshal.SizeOf(GetType(Int32)) 'size in bytes
    End Function
End Structure

''' <summary>
''' ScreenMode 
''' </summary>
''' <remarks>
''' pervious mode of program.singleAirway and multiAirway are no longer used</remarks>
<Serializable>
Public Structure ScreenModeTypes
    Public previousMode As ScreenModeType
    Public currentMode As ScreenModeType
    Public shortmenu As Boolean
    Public Function ReferenceType() As Boolean
        Return True
    End Function
End Structure

''' <summary>
''' Rectangle of points Point0 and Point1
''' </summary>
Public Structure WindowBox
    Public P0 As Point
    Public P1 As Point

    ''' <summary>
    ''' Divides each corner coordinate by scale, and CInt rounds to the nearest integer, with halves
    ''' going to the even value. With P0 = (10, 15) and scale 2, the result is (5, 8). A scale of 0
    ''' gives an infinite quotient, which CInt rejects with an OverflowException.
    ''' </summary>
    Sub New(window As WindowBox, scale As Single)
        P0 = New Point(CInt((window.P0.X / scale)), CInt((window.P0.Y / scale)))
        P1 = New Point(CInt((window.P1.X / scale)), CInt((window.P1.Y / scale)))
    End Sub

    ''' <summary>The four corners in order round the box, from P0 to P1 and back.</summary>
    Public ReadOnly Property side0 As PointF
        Get
            ' Point widens to PointF implicitly, so the integer corner is returned as floating
            ' point.
            Return P0
        End Get
    End Property
    Public ReadOnly Property side1 As PointF
        Get
            Return New PointF(P1.X, P0.Y)
        End Get
    End Property
    Public ReadOnly Property side2 As PointF
        Get
            Return P1
        End Get
    End Property
    Public ReadOnly Property side3 As PointF
        Get
            Return New PointF(P0.X, P1.Y)
        End Get
    End Property
End Structure

''' <summary>
''' Airway list with pointer direction
''' </summary>
Public Structure typeAirwayDirection
    Public Index As Int32
    Public Direction As Int32

    Sub New(ind As Int32, dir As Int32)
        Index = ind
        Direction = dir
    End Sub

End Structure

' this is a Ventsim typesafe string.
''' <summary>
''' Stream of mouse buttons struture.
''' </summary>
Public structure TypeMouseStatus
    Public button As Integer
    Public shift As Boolean
    Public alt As Boolean
    Public delta As Integer
    Public leftButton As Boolean
    Public rightButton As Boolean
    Public middleButton As Boolean
    Public rightLeftButtons As Boolean
    Public trueVertical As Boolean
    Public repress As Boolean

    Public cursorPosForm As Point
    Public cursorPosScreen As Point

    ''' <summary>
    ''' Only the form position, button and shift key are set; all other fields keep their default
    ''' values.
    ''' </summary>
    Sub New(position1 As Point, button1 As Integer, shift1 As Boolean)
        cursorPosForm = position1
        button = button1
        shift = shift1
    End Sub
End structure

''' <summary>
''' Mutable state shared across mouse events: the current and previous status, drag start, indices
''' locked or being inserted during edits, room and door moves, the measuring mode and texture
''' rotation or scale values.
''' </summary>
Public Class mouseMove
    'control mouse movements
    Public mNew As TypeMouseStatus
    Public mOld As TypeMouseStatus

    Public ButtonStatus As Boolean
    Public MStart As Point
    Public inProgress As Boolean
    Public start As Boolean
    Public startIndex As Int32 'index that have A *from* added.

    'these variables used to store the previous location when switching A *from*
    Public previousIndex As Int32
    Public previousIcon As Single

    Public endIndex As Int32 'used to hold the old index while moving junctions

    Public lockIndex As Int32

    Public referenceMoving As Boolean

    Public lockIcon As Int32
    Public lockTextBox As Point
    Public iconFlagMoved As Boolean

    Public lockExit As Boolean

    Public insertFlagFrom As Boolean
    Public insertFromIndex As Int32

    Public insertFlagTo As Boolean
    Public insertToIndex As Int32

    Public makeVertical As Boolean
    Public makeLocked As Boolean

    Public forRoom As Boolean
    Public forDoor As Boolean
    Public roomMoving As Boolean
    Public doorMoving As Boolean

    Public HVACAirwayOffsetOn As Boolean

    Public MovingRoomIndices() As Int32
    Public AdjustDoorIndices() As Int32

    ''' <summary>
    ''' the latest mouse event can be returned here.
    ''' </summary>
    Private lastUserAction As userActionsTypes
    ''' <summary>
    ''' GetLastEvent() can be used to return the latest user action.
    ''' </summary>
    Public Property userAction As userActionsTypes
        Get
#If Debug Then
            ' Every read is logged when the Debug constant is defined, so polling this property
            ' adds one log line per call.
            LogEvent("GetLastEvent:" & lastUserAction.ToString, eloglevel.debugwrite)
#End If
            Return lastUserAction
        End Get
        Set(Value As userActionsTypes)
            lastUserAction = Value
#If Debug Then
            LogEvent("SetLastEvent:" & Value.ToString, eloglevel.debugwrite)
#End If
        End Set
    End Property

    'this is used for measure method, not strictly mouse 
    Public measureType As measureMethod
    Public measuringMethod As measuringType

    ''' <summary>
    ''' if previous highlight was due to a marker being directed to a hover over a data source, 
    ''' then the source can be remembered and restored in previousHighlights(0)
    ''' </summary>
    ''' <remarks></remarks>
    Public previousHighlights As Int32()

    Public textureRotationPoint As PointF
    Public textureRotationStart As Double
    Public textureRotationPrevious As Double
    Public textureScale As Double
    Public textureScaleDivider As Double

End Class

''' <summary>
''' single precision (2D) XY data
''' </summary>
Public Structure single2d

    Public x As Single
    Public y As Single

    Sub New(s1 As Single, s2 As Single)
        x = s1
        y = s2
    End Sub

End Structure

Public Structure Point5F
    ''' <summary>The point SortCustom.SortPoint5F orders by.</summary>
    Public Point As Point4F
    Public X As Single
    Public A As Single
    Public B As Single
    Public C As Single
    Public D As Single

    ''' <summary>
    ''' The Point member is not set here and keeps its default.
    ''' </summary>
    Sub New(_x As Single, _a As Single, _b As Single, _c As Single, _d As Single)
        X = _x
        A = _a
        B = _b
        C = _c
        D = _d
    End Sub

    ''' <summary>
    ''' Q and PS are aliases that read and write C and D directly.
    ''' </summary>
    Public Property Q As Single
        Get
            Return C
        End Get
        Set(value As Single)
            C = value
        End Set
    End Property

    Public Property PS As Single
        Get
            Return D
        End Get
        Set(value As Single)
            D = value
        End Set
    End Property

    ''' <summary>
    ''' PT and EFF store their value scaled by 100 in A and B. Setting PT to 3 stores 300 in A, and
    ''' reading it divides by 100 to return 3.
    ''' </summary>
    Public Property PT As Single
        Get
            Return A / 100
        End Get
        Set(value As Single)
            A = value * 100
        End Set
    End Property

    Public Property EFF As Single
        Get
            Return B / 100
        End Get
        Set(value As Single)
            B = value * 100
        End Set
    End Property

    ''' <summary>
    ''' Computed only; the setter discards its value.
    ''' </summary>
    Public Property PW As Single
        Get
            ' Uses C and D, since PS reads D. With C = 10 and D = 5, the result is 0.24 × 10 × 5 =
            ' 12.
            Return 0.24 * C * PS
        End Get
        Set(value As Single)
            'n/a
        End Set
    End Property
End Structure

''' <summary>
''' Ventsim 3D Point object
''' </summary>
''' <remarks>Note: for fast computation, the program assumes that one unit in Ventsim = 1mm</remarks>
<Serializable()>
Public Structure Point3

    Public x As Int32
    Public y As Int32
    Public z As Int32

    Public Sub New(x As Int32, y As Int32, z As Int32)
        Me.x = x
        Me.y = y
        Me.z = z
    End Sub

    ''' <summary>
    ''' Each coordinate is written inside its own tag, nested in a 3Point element.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return "<3Point>" _
        & "<x>" & x & "</x>" _
        & "<y>" & y & "</y>" _
        & "<z>" & z & "</z>" _
        & "</3Point>"
    End Function

End Structure
