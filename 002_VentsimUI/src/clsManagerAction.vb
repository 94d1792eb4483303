' Groups a large set of instance and Shared entry points on one class, together with nested result
' and argument types and two events, under Option Strict Off, so late binding and implicit
' narrowing conversions compile here. As written, every method body either returns a fixed value
' (True or Nothing) or ends without a statement, and then yields its return type's default: 0 for
' numbers, Nothing for arrays, lists and strings, and a zeroed value for structures. No method
' calls another, so no call order is required between them. The state the class keeps is a shared
' NLog logger, a shared Integer-to-List(Of Boolean) dictionary, public window lists, FindBuffer,
' the CancelFilterOperation flag and three private fields.
Option Strict Off
Option Explicit On

Imports System.Collections.Concurrent
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Threading.Tasks
Imports ceometric
Imports QualaTro
Imports CyreVan
Imports VentsimObjects
Imports VentsimSimulation
Imports System.Linq
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports VentsimData


''' <summary>
''' Members marked Shared need no instance and see the same logger and visibility dictionary from
''' every instance, while the public fields below belong to each object separately.
''' </summary>
Public Class clsManagerAction

    ''' <summary>
    ''' Created once, when the type is first used. GetCurrentClassLogger names the logger after the
    ''' declaring type, so every instance writes under one logger name.
    ''' </summary>
    Private Shared classLogger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()

    ''' <summary>
    ''' One dictionary for the whole process, created at type initialisation, so it is never
    ''' Nothing. Reading an absent key with the indexer throws KeyNotFoundException, so lookups
    ''' should go through TryGetValue or ContainsKey. A plain Dictionary does not coordinate
    ''' concurrent writers, so any access from worker threads needs its own locking.
    ''' </summary>
    Private Shared levelVisibilityStates As New Dictionary(Of Integer, List(Of Boolean))

    ''' <summary>
    ''' Public Integer with no initialiser, so it reads 0 until a caller assigns it.
    ''' </summary>
    Public vIndex As Integer

    ''' <summary>
    ''' This list and the three below are declared without New, so each starts as Nothing. A caller
    ''' must create the list before calling Add or looping over it.
    ''' </summary>
    Public DustProfileGraphWindows As List(Of dlgDustProfileEditor)

    ''' <summary>
    ''' Starts as Nothing, like the other window lists, so it needs New List before first use.
    ''' </summary>
    Public FlywheelGraphWindows As List(Of dlgAnnualFlywheelResults)

    ''' <summary>
    ''' This list and DynamicGraphs share the element type dlgGraphNew but are separate collections,
    ''' so a window added to one does not appear in the other.
    ''' </summary>
    Public PathGraphs As List(Of dlgGraphNew)

    ''' <summary>
    ''' Also starts as Nothing and has to be created before windows are added to it.
    ''' </summary>
    Public DynamicGraphs As List(Of dlgGraphNew)

    ''' <summary>
    ''' Starts as Nothing until a caller creates it.
    ''' </summary>
    Public StageGraphs As List(Of dlgStageAirwayGraph)

    ''' <summary>
    ''' A dynamic array with no bounds given, so it is Nothing until assigned. Check it with
    ''' IsNothing before reading Length or UBound.
    ''' </summary>
    Public FindBuffer() As Integer

    ''' <summary>
    ''' A plain public flag that starts False. Whoever sets it to True also has to set it back
    ''' before the next run, because no member here clears it.
    ''' </summary>
    Public CancelFilterOperation As Boolean
#Region "Misc"


    ''' <summary>
    ''' Returns True for any argument, including Nothing or an empty array, so callers branching on
    ''' it always take the True path.
    ''' </summary>
    Public Function HasOtherStages(ByVal selectedAirways() As Integer) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns Nothing whatever object is passed. A caller that uses the result without checking it
    ''' gets NullReferenceException.
    ''' </summary>
    Public Function CloneObject(ByVal obj As Object) As Object

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns Nothing for every length, including 0 or a negative value. Concatenating the result
    ''' behaves like an empty string, but calling .Length on it throws.
    ''' </summary>
    Public Function GetRandomString(ByVal length As Integer) As String

        Return Nothing

    End Function

    ''' <summary>
    ''' The body has no Return, so this and FindLayerS yield the Integer default 0 for any name,
    ''' including Nothing.
    ''' </summary>
    Public Function FindLayerP(ByVal name As String) As Integer


    End Function

    ''' <summary>
    ''' Like FindLayerP, this yields 0 for any name.
    ''' </summary>
    Public Function FindLayerS(ByVal name As String) As Integer


    End Function

    ''' <summary>
    ''' page is ByRef, but the body never assigns it, so the caller's reference stays unchanged.
    ''' </summary>
    Public Sub MakeSmallFont(ByRef page As Control, ByVal size As Single)

    End Sub

    ''' <summary>
    ''' With the defaults, a call with no arguments passes showEditFormOnly = False and
    ''' startingIndex = -1. The body returns at once.
    ''' </summary>
    Public Sub ShowEditForm(Optional ByVal showEditFormOnly As Boolean = False, Optional ByVal startingIndex As Integer = -1)

    End Sub

    ''' <summary>
    ''' Overload chosen when an Integer array is passed. A single Integer goes to the next overload
    ''' instead.
    ''' </summary>
    Public Sub ShowRoomEditForm(ByVal selectedRooms() As Integer)

    End Sub

    ''' <summary>
    ''' Chosen for a single Integer argument. The body is empty, as in the array overload.
    ''' </summary>
    Public Sub ShowRoomEditForm(ByVal closest As Integer)

    End Sub

    ''' <summary>
    ''' editabIndex defaults to -1. VB does not convert a lone Integer to Integer(), so
    ''' ShowDoorEditForm(3) resolves to the single-index overload below.
    ''' </summary>
    Public Sub ShowDoorEditForm(ByVal selectedDoors() As Integer, Optional ByVal editabIndex As Integer = -1)

    End Sub

    ''' <summary>
    ''' Single-door overload. It takes no tab index, so a call that also needs editabIndex must wrap
    ''' the door in an array.
    ''' </summary>
    Public Sub ShowDoorEditForm(ByVal selectedDoor As Integer)

    End Sub

    ''' <summary>
    ''' With no Return statement, the Integer() result is Nothing for any input. commitUndo defaults
    ''' to True when omitted.
    ''' </summary>
    Public Function Dessicate(ByVal airways() As Integer, ByVal factorLength As Single, Optional commitUndo As Boolean = True) As Integer()

    End Function

    ''' <summary>
    ''' addede0 and addedet are ByRef but never assigned, so they come back holding whatever the
    ''' caller put in. Of the optional arguments, max defaults to 0.01 and the rest default to 0.
    ''' </summary>
    Friend Sub DessicateM(ByVal dessicateLen As Single, ByVal tBeginChanges As Boolean, ByVal posVel As Boolean, ByRef addede0 As Double, ByRef addedet As Double,
                          ByVal temperatureIs As WaterwayProperties.theTemperatureIs, ByVal k0 As Double, ByVal kt As Double, ByVal startK0 As Double, ByVal startKt As Double,
                          ByVal startLoc As point3F, ByVal is0bound As Boolean, ByVal isEndBound As Boolean,
                          Optional placement As Short = 0, Optional remaining As Double = 0, Optional min As Double = 0, Optional incl As Double = 0, Optional level As Double = 0, Optional max As Double = 0.01, Optional vel As Double = 0, Optional scf As Double = 0)

    End Sub

    ''' <summary>
    ''' Returns the Single default 0 for every value. For example, ConvertValueIn(12.5) gives 0, not
    ''' 12.5.
    ''' </summary>
    Friend Function ConvertValueIn(ByVal value As Single) As Single

    End Function

    ''' <summary>
    ''' Like ConvertValueIn, this gives 0 for any input, so a round trip through both functions does
    ''' not bring back the original value.
    ''' </summary>
    Friend Function ConvertValueOut(ByVal value As Single) As Single

    End Function

    ''' <summary>
    ''' Returns True for all four combinations of the two flags, including both False.
    ''' </summary>
    Public Function correctVolumeFlowRatesOfAllWaterwaysConveyors(ByVal waterways As Boolean, ByVal conveyors As Boolean) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns True, but the ByRef outputs airwayIndex, attribute, airway and found are left
    ''' exactly as the caller passed them. A caller that starts with found = False sees True
    ''' returned while found is still False.
    ''' </summary>
    Private Function FindDonorAirway(ByVal length As Double, ByRef airwayIndex As Integer, ByRef attribute As Double, ByRef airway As VentsimObjects.Airway, ByRef found As Boolean, ByVal atEnd As Boolean) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Empty body, so selectedAirways, including a Nothing list, is not read and no airway changes.
    ''' </summary>
    Friend Sub AddValuesToEndPoints(ByVal selectedAirways As List(Of Integer), ByVal addToThis As Integer, ByVal addFromThis As Integer, ByVal remaining As Double, ByVal addedeType As Double, ByVal max As Double, ByVal is0bound As Boolean)

    End Sub

    ''' <summary>
    ''' Empty body, the counterpart of AddValuesToEndPoints.
    ''' </summary>
    Friend Sub AddValuesToStartPoints(ByVal selectedAirways As List(Of Integer), ByVal addToThis As Integer, ByVal addFromThis As Integer, ByVal remaining As Double, ByVal addedeType As Double, ByVal max As Double, ByVal is0bound As Boolean)

    End Sub

    ''' <summary>
    ''' No Return, so the Double result is 0 for all four inputs.
    ''' </summary>
    Private Function InterpolateSelected(ByVal select1I As Double, ByVal select1i1 As Double, ByVal selected0IA As Double, ByVal selected0i1AK As Double) As Double

    End Function

    ''' <summary>
    ''' Also yields 0 for any arguments.
    ''' </summary>
    Private Function InterpolateUnselected(ByVal unselected0IA As Double, ByVal unselected0i1AK As Double, ByVal selected0IA As Double, ByVal selected0i1AK As Double) As Double

    End Function

    ''' <summary>
    ''' Empty body, so the list and the numeric arguments have no effect.
    ''' </summary>
    Friend Sub AddValuesToLinkedAirways(ByVal selectedAirways As List(Of Integer), ByVal addToThis As Integer, ByVal addFromThis As Integer, ByVal remaining As Double, ByVal addedeType As Double)

    End Sub

    ''' <summary>
    ''' Finds the most appropriate airway to steal from And returns the diameter and adjusts the length of that airway
    ''' </summary>
    ''' <param name="aAirways">all airways in the system</param>
    ''' <param name="idx">the airway number to give and take from</param>
    ''' <param name="selectedAirways">an array of airway numbers that have been selected - what is going to be added to and stolen from</param>
    ''' <param name="addedAttrib">a Ventsim attribute of diameter of also K values</param>
    ''' <param name="direction">the direction of the loosing airway - end (true) or start (false)</param>
    ''' <param name="remainingLength">the length that the loosing airway is being given</param>
    ''' <returns>the ventsim attribute (diameter or K0/t)</returns>
    Private Function StealFromAirway(ByRef aAirways() As VentsimObjects.Airway, ByVal idx As Integer, ByRef selectedAirways As List(Of Integer), ByVal addedAttrib As Double, ByVal direction As Integer, ByVal remainingLength As Double) As Double

    End Function

    ''' <summary>
    ''' This sub modifies the airways fromHere and toHere properties so that none of them point at the given airway
    ''' </summary>
    ''' <param name="selectedAirways">An integer array of airways that are selected so they will be ignored</param>
    ''' <param name="fromHereIndex">Variable to use - can be fromHere or toHere</param>
    ''' <param name="toHereIndex">Variable to use - can be fromHere or toHere</param>
    ''' <param name="xx">New x position of the airway currently being absorbed</param>
    ''' <param name="yy">New y position of the airway currently being absorbed</param>
    ''' <param name="dontCorrectLevels">if true then the given levels are not corrected</param>
    ''' <param name="correctLevelStage">if true then the stage is corrected for levels</param>
    Friend Sub UnlinkFromSelectedAirways(ByVal selectedAirways As List(Of Integer), ByRef fromHereIndex As Integer, ByRef toHereIndex As Integer, ByRef xx As Double, ByRef yy As Double,
                              ByVal dontCorrectLevels As Boolean, ByVal correctLevelStage As Boolean)


    End Sub


    ''' <summary>
    ''' smoothingFactor is accepted but not read. Calling this before or after PreSmoothEventData
    ''' makes no difference.
    ''' </summary>
    Public Sub PostSmoothEventData(ByVal smoothingFactor As Integer)


    End Sub

    ''' <summary>
    ''' Returns without changing any state.
    ''' </summary>
    Public Sub PreSmoothEventData()


    End Sub


#End Region

#Region "Tools"


    ''' <summary>
    ''' Returns immediately. The builder subs below do the same.
    ''' </summary>
    Public Sub InitiateDuctBuilder()


    End Sub

    ''' <summary>
    ''' selection is not read, so a Nothing or empty array is accepted without error.
    ''' </summary>
    Public Sub OrderAirwaysToTheSameDirection(ByVal selection() As Integer)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub InitiateWaterwayBuilder()

    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub InitiateConveyorBuilder()


    End Sub

    ''' <summary>
    ''' Returns True unconditionally, whatever process bitness the program runs under.
    ''' </summary>
    Public Function Run32BitOnly() As Boolean

        Return True

    End Function

    ''' <summary>
    ''' myListBox and myCheckBox are optional ByRef parameters defaulting to Nothing. VB passes a
    ''' hidden temporary when they are omitted, and the body assigns none of them.
    ''' </summary>
    Public Sub StaticRun(ByRef displayLabel As Label, ByVal columns As List(Of SpreadSheetColumn), Optional ByRef myListBox As ListBox = Nothing, Optional ByRef myCheckBox As CheckBox = Nothing)


    End Sub

#End Region

#Region "Mining Menu"

    ''' <summary>
    ''' Returns True for any three vectors, including identical points or points that cannot
    ''' overlap.
    ''' </summary>
    Public Shared Function AreSegmentsFromSharedPointOverLapping(origin As SharpDX.Vector3, vertex1 As SharpDX.Vector3, vertex2 As SharpDX.Vector3) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' No Return, so the result is the default SharpDX.Vector3, which is (0, 0, 0) for every input
    ''' and angle.
    ''' </summary>
    Public Shared Function returnIntersectionVectorRay(vertex0A As SharpDX.Vector3, vertex1A As SharpDX.Vector3, vertex0B As SharpDX.Vector3, angleB As Double) As SharpDX.Vector3

    End Function

    ''' <summary>
    ''' With no Return, the result is the MsgBoxResult value 0. The named results start at Ok = 1,
    ''' so 0 matches none of them, and a test such as = MsgBoxResult.Yes comes out False.
    ''' </summary>
    Public Function Messages(
        ByVal message As String,
        Optional ByVal msgboxStyling As MsgBoxStyle = MsgBoxStyle.OkOnly,
        Optional ByVal title As String = "",
        Optional ByRef parentForm As Form = Nothing) As MsgBoxResult


    End Function

    ''' <summary>
    ''' editSelection is ignored. The body is empty.
    ''' </summary>
    Public Sub GraphDustProfileResult(ByVal editSelection As Integer)

    End Sub

    ''' <summary>
    ''' Empty body, so editSelection has no effect.
    ''' </summary>
    Public Sub GraphAnnualFlywheelResult(ByVal editSelection As Integer)

    End Sub

    ''' <summary>
    ''' Returns at once.
    ''' </summary>
    Public Sub LaunchGoafBuilder()


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub GraphDynamics(ByVal editSelection As Integer)

    End Sub

    ''' <summary>
    ''' A Structure, so assigning or returning it copies every field, including the nested detail.
    ''' Changing a copy does not affect the original.
    ''' </summary>
    Public Structure typeOptimise
        ''' <summary>
        ''' A nested value, so typeOptimise.detail is copied along with its parent. Setting a field
        ''' on result.detail changes only that copy.
        ''' </summary>
        Dim detail As typeOptimisedDetail
        ''' <summary>
        ''' String fields start as Nothing, not "", until assigned.
        ''' </summary>
        Dim report As String
        Dim report2 As String
        ''' <summary>
        ''' The Double fields start at 0, and the three Booleans below start False.
        ''' </summary>
        Dim globalCostSavings As Double
        Dim globalMiningSavings As Double
        Dim globalVentCapSavings As Double
        Dim globalVentTotalSavings As Double
        Dim globalVentAnnualSavings As Double
        Dim globalPowerSavings As Double
        Dim dimension1 As Double
        Dim dimension2 As Double
        Dim smallerAirway As Boolean
        Dim inconsistantAirwayShape As Boolean
        Dim inconsistantAirwaySize As Boolean

    End Structure

    ''' <summary>
    ''' Also a value type. Besides the ten-argument constructor, VB always provides the
    ''' parameterless New typeOptimisedDetail(), which leaves every field at its default.
    ''' </summary>
    Public Structure typeOptimisedDetail
        Dim beginCost As Double
        Dim beginVent As Double
        Dim beginMine As Double
        Dim beginVentCap As Double
        ''' <summary>
        ''' The only Integer field. The others are Doubles plus one String.
        ''' </summary>
        Dim airwayNumber As Integer
        Dim lowestCost As Double
        Dim lowestVent As Double
        Dim lowestMine As Double
        Dim lowestVentCap As Double
        Dim optimString As String

        ''' <summary>
        ''' All ten arguments are positional and none is optional, so a caller must supply each one
        ''' in this order.
        ''' </summary>
        Public Sub New(ByVal airNum As Integer, ByVal bCost As Double, ByVal bVent As Double,
                        ByVal bMine As Double, ByVal bVentCap As Double, ByVal lCost As Double, ByVal lVent As Double, ByVal lMine As Double, ByVal lVentCap As Double, ByVal oString As String)

        End Sub

    End Structure

    ''' <summary>
    ''' No Return, so the result is a typeOptimise with every number 0, both strings Nothing and all
    ''' three flags False, whatever the selection or AllowSmaller value.
    ''' </summary>
    Public Function GetOptimised(ByVal selectedAirways() As Integer, ByVal AllowSmaller As Boolean) As typeOptimise

    End Function

    ''' <summary>
    ''' The List result is Nothing for any arguments. A For Each over it throws
    ''' NullReferenceException, so check it first.
    ''' </summary>
    Public Function CreateRamp(startPoint As vectordbl3, startDirection As Single, gradientSlope As Single, curveRadius As Single, curveRadius2 As Single, radiusSteps As Integer, straightLength As Single, straightLength2 As Single, Height As Single, clockwise As Boolean) As List(Of lineSegmentTrue)


    End Function

    ''' <summary>
    ''' Returns True whether showForm is True or False.
    ''' </summary>
    Public Function GlobalOptimiser(ByVal showForm As Boolean) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' The result is the default Point, (0, 0), equal to Point.Empty, for any index, pressure or
    ''' flow.
    ''' </summary>
    Public Function RecommendFan(ByVal index As Integer, ByVal targetPressure As Double, ByVal targetFlow As Double) As Point

    End Function

    ''' <summary>
    ''' Returns True for any directions array, including Nothing, and any selectedLength.
    ''' </summary>
    Private Function IsSequenceValid(directions As typeAirwayDirection(), selectedLength As Integer) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' The array result is Nothing. Sequential defaults to False.
    ''' </summary>
    Public Function FindConnectedSequence(ByVal startIndex As Integer, ByVal airwayArray() As Integer, Optional ByVal Sequential As Boolean = False) As typeAirwayDirection()

    End Function

    ''' <summary>
    ''' findAll defaults to False. The body is empty.
    ''' </summary>
    Public Sub findAnyAirway(Optional ByVal findAll As Boolean = False)

    End Sub

#End Region

#Region "Dialog Menu"

    ''' <summary>
    ''' Every offset defaults to 0, so CopyBranch(arr) uses this overload. A four-argument call
    ''' ending in a Boolean, such as CopyBranch(arr, 1, 2, True), binds to the next overload,
    ''' because it needs no narrowing from Boolean to Single. There the 2 is read as a Z offset
    ''' rather than Y.
    ''' </summary>
    Public Function CopyBranch(selectArray() As Integer, Optional offsetX As Single = 0, Optional offsetY As Single = 0, Optional offsetZ As Single = 0, Optional originalSelect As Boolean = False) As Integer()

    End Function

    ''' <summary>
    ''' Takes X and Z only, with no Y. Like the optional overload, it returns Nothing.
    ''' </summary>
    Public Function CopyBranch(selectArray() As Integer, ByVal offsetX As Single, ByVal offsetZ As Single, ByVal originalSelect As Boolean) As Integer()

    End Function

    ''' <summary>
    ''' Returns True for any offsets, size and selection.
    ''' </summary>
    Public Function TheOffsetsDoNotAllowVisibilityOfNewAirways(ByVal x As Double, ByVal z As Double, ByVal height As Double, ByVal width As Double, ByVal selectedAir() As Integer) As Boolean

        Return True

    End Function
#End Region

    ''' <summary>
    ''' None of the eleven arguments is read.
    ''' </summary>
    Public Sub VentDuctBuilder(ByVal size As Single, ByVal frictionFactor As Single, ByVal frictionType As Short, ByVal ductType As Short, ByVal airType As Integer, ByVal leakage_Rper100m As Single, ByVal leakageType As Short, ByVal pathInterval As Single, ByVal offset As point3F, ByVal shape As Integer, ByVal sizeH As Single)
    End Sub

    ''' <summary>
    ''' Form derives from Control, so a Form argument binds to this overload and any other Control
    ''' binds to the next. Either way the Bitmap is Nothing.
    ''' </summary>
    Public Function GetFormBitmap(ByRef f As Form, Optional ByVal pauseMe As Boolean = True) As Bitmap

    End Function

    ''' <summary>
    ''' Control overload, reached by panels, grids and other non-Form controls.
    ''' </summary>
    Public Function GetFormBitmap(ByRef f As Control, Optional ByVal pauseMe As Boolean = True) As Bitmap

    End Function

    ''' <summary>
    ''' Overload resolution matches GetFormBitmap: Form arguments go to the next overload. scale
    ''' defaults to 1.
    ''' </summary>
    Public Function ShowFormImage(ByRef formSheet As Control, name As String, Optional ByVal scale As Single = 1) As Image

    End Function

    ''' <summary>
    ''' Form overload. The result is Nothing.
    ''' </summary>
    Public Function ShowFormImage(ByRef formSheet As Form, name As String, Optional ByVal scale As Single = 1) As Image

    End Function

    ''' <summary>
    ''' Private and empty, so the image, rectangle and name are not used.
    ''' </summary>
    Private Sub SaveImageToFile(ByRef imageSheet As Image, targetSize As Rectangle, name As String, Optional ByVal scale As Single = 1)

    End Sub

    ''' <summary>
    ''' Returns True for any grid, including Nothing.
    ''' </summary>
    Public Function SaveDataGrid(ByRef dGrid As DataGridView) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns Nothing for any RenderControl.
    ''' </summary>
    Public Function GetFormImageDX(formBack As RenderControl) As Image


    End Function

    ''' <summary>
    ''' The Image result is Nothing.
    ''' </summary>
    Public Function GetFormImage(ByRef formSheet As Form) As Image

    End Function
    ''' <summary>
    ''' Also returns Nothing.
    ''' </summary>
    Public Function GetFormImageJPG(ByRef formBack As RenderControl) As Image
    End Function

#Region "Mining Menu"

    ''' <summary>
    ''' Single-index overload. The array form below is chosen when an Integer() is passed.
    ''' </summary>
    Public Sub clearBranch(ByVal index As Integer)


    End Sub

    ''' <summary>
    ''' Empty body, like the single-index overload.
    ''' </summary>
    Public Sub clearBranch(ByVal selectarray() As Integer)


    End Sub

    ''' <summary>
    ''' defaultAirway defaults to False and updateEditForm to True. p0 and p1 are value-type
    ''' vectors, so they are passed as copies.
    ''' </summary>
    Public Sub AddNewBranch(ByVal makeLike As Integer, ByVal p0 As SharpDX.Vector3, ByVal p1 As SharpDX.Vector3, Optional ByVal defaultAirway As Boolean = False, Optional ByVal updateEditForm As Boolean = True)


    End Sub
    ''' <summary>
    ''' Set a bunch of values for new airways
    ''' </summary>
    ''' <param name="index"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function setDefaults(ByVal index As Integer) As Integer


    End Function

    ''' <summary>
    ''' airway is ByRef but never assigned, so the caller's variable is unchanged, and the returned
    ''' Airway is Nothing. stageBits defaults to -1.
    ''' </summary>
    Public Function SetDefaultAirway(ByRef airway As VentsimObjects.Airway, Optional ByVal stageBits As Integer = -1) As VentsimObjects.Airway

    End Function

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub PasteDataGridData(ByRef activeGrid As DataGridView)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub SetCopied(ByVal Index As Integer)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub ConvertCentreLinesToAirways()

    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub SetActualLengths()


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub updateResistances()


    End Sub


#End Region

    ''' <summary>
    ''' position is a value-type vector, copied on the call. The body is empty.
    ''' </summary>
    Public Sub SplitBranch(ByVal position As SharpDX.Vector3)


    End Sub

    ''' <summary>
    ''' Array overload. A single Vector3 binds to the next overload, which also offers
    ''' leaveUndoActionOpen.
    ''' </summary>
    Public Sub insertBranch(ByVal index As Integer, ByVal position() As SharpDX.Vector3, Optional ByVal updateGraphics As Boolean = True)


    End Sub

    ''' <summary>
    ''' updateGraphics defaults to True and leaveUndoActionOpen to False. The body does nothing with
    ''' either.
    ''' </summary>
    Public Sub insertBranch(ByVal index As Integer, ByVal position As SharpDX.Vector3, Optional ByVal updateGraphics As Boolean = True, Optional ByVal leaveUndoActionOpen As Boolean = False)


    End Sub

    ''' <summary>
    ''' Private and empty.
    ''' </summary>
    Private Sub SplitAirwayBetween(ByVal airwayStartIndex As Integer, ByVal parentIndex As Integer, startPos As SharpDX.Vector3, endpos As SharpDX.Vector3)

    End Sub

    ''' <summary>
    ''' Returns True, but the ByRef parentIndex, nodeIndex and nodePos keep the values the caller
    ''' passed in.
    ''' </summary>
    Private Function FindNodeOnAirway(airwayIdx As Integer, ByRef parentIndex As Integer, ByRef nodeIndex As Integer, ByRef nodePos As SharpDX.Vector3) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns the Integer default 0.
    ''' </summary>
    Public Function insertBranchIntersections(ByVal index As Integer) As Integer


    End Function

    ''' <summary>
    ''' Private and empty.
    ''' </summary>
    Private Sub FinishInsertBranch()


    End Sub


    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub SetDataGridClipboard(ByRef datagrid As DataGridView)


    End Sub

    ''' <summary>
    ''' The String result is Nothing. getAll defaults to False.
    ''' </summary>
    Public Function GetDataGridClipboard(ByRef DataGrid As DataGridView, ByVal getColumnHeaders As Boolean, Optional ByVal getAll As Boolean = False) As String


    End Function

#Region "Select Menu"

    ''' <summary>
    ''' Only this array overload defaults setting to True. VB will not turn a lone Integer into an
    ''' array, so a single-index call must name setting explicitly and binds to the next overload.
    ''' </summary>
    Public Sub SelectionUserHighlight(ByVal selectedAirways() As Integer, Optional ByVal setting As Boolean = True)


    End Sub

    ''' <summary>
    ''' Single-index overload. setting is required.
    ''' </summary>
    Public Sub SelectionUserHighlight(ByVal selectedAirway As Integer, ByVal setting As Boolean)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub SelectionUserInvert()


    End Sub

    ''' <summary>
    ''' Chosen when an Integer array is passed. Returns True.
    ''' </summary>
    Public Function SelectionUserClear(ByVal selection() As Integer) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns True whatever updateEditBox is.
    ''' </summary>
    Public Function RestoreClearedSelection(Optional ByVal updateEditBox As Boolean = True) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Called with no arguments, this overload is used with ductOnly = False and updateEditBox =
    ''' True. It returns True.
    ''' </summary>
    Public Function SelectionUserClear(Optional ByVal ductOnly As Boolean = False, Optional ByVal updateEditBox As Boolean = True) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns True.
    ''' </summary>
    Public Function SelectionFlashingClear() As Boolean

        Return True

    End Function


    ''' <summary>
    ''' As with SelectionUserHighlight, setting defaults to True only on this array overload.
    ''' </summary>
    Public Sub SelectionHover(ByVal selectedAirways() As Integer, Optional ByVal setting As Boolean = True)


    End Sub

    ''' <summary>
    ''' Single-index form. setting must be supplied.
    ''' </summary>
    Public Sub SelectionHover(ByVal selectedAirway As Integer, ByVal setting As Boolean)

    End Sub

    ''' <summary>
    ''' Returns True.
    ''' </summary>
    Public Function SelectionHoverClear() As Boolean

        Return True

    End Function


#End Region

#Region "Home Menu"

    ''' <summary>
    ''' ZoomDistance defaults to -1 and steps to 10. A Vector3 argument binds here, while an Integer
    ''' binds to the index overload.
    ''' </summary>
    Public Sub ZoomToPoint(ByVal ZoomPoint As SharpDX.Vector3, Optional ByVal ZoomDistance As Single = -1, Optional ByVal steps As Integer = 10)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub MoveToPoint(ByVal ZoomPoint As SharpDX.Vector3)

    End Sub

    ''' <summary>
    ''' Index overload of ZoomToPoint.
    ''' </summary>
    Public Sub ZoomToPoint(ByVal index As Integer)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub zoomToPointRoom(ByVal index As Integer)


    End Sub

    ''' <summary>
    ''' Parameterless overload. The next one takes a form number.
    ''' </summary>
    Public Sub RecalculateGrid()


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub RecalculateGrid(ByVal formNumber As Integer)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub ResetUnique()


    End Sub


    ''' <summary>
    ''' Collects all airways that are connected to airway at index. Only collects those that are directly attached to the end point
    ''' </summary>
    ''' <param name="index">The airway index to find the neighbours of</param>
    ''' <returns></returns>
    Public Function returnSelectionArray(ByVal index As Integer) As Integer()


    End Function

    ''' <summary>
    ''' The Integer() result is Nothing for any index.
    ''' </summary>
    Public Function returnSelectionArrayRooms(ByVal index As Integer) As Integer()


    End Function


    ''' <summary>
    ''' Returns Nothing for any rooms array.
    ''' </summary>
    Public Function returnSelectionArrayDoorsOnSelectedRooms(ByVal rooms() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' This sub finds all connecting airways to this index by finding nodes that are coincident with it
    ''' </summary>
    ''' <param name="index">The index of the airway to find the nearest node of</param>
    ''' <param name="start">The value to take as the startpoint of the airway</param>
    ''' <returns></returns>
    Public Function findAttachedNodes(index As Integer, start As Boolean,
                                      Optional nodeSelected As Boolean = True, Optional selectDucts As Boolean = True) As Tuple(Of Integer(), Integer())


    End Function

    ''' <summary>
    ''' The find functions from here down return Nothing as their Integer() result. Code that loops
    ''' over or measures the result should test IsNothing first.
    ''' </summary>
    Public Function findConnectedSegmentsQuick(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' This function is designed to determine if a node is either connected, buried inside or otherwise Interacting with another object
    ''' </summary>
    ''' <param name="index"></param>
    ''' <returns></returns>
    Public Function findConnectedAll(ByVal index() As Integer) As Integer()

    End Function

    ''' <summary>
    ''' Also yields Nothing.
    ''' </summary>
    Public Function findConnectedSegmentsQuickSize(ByVal index() As Integer) As Integer()
    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findSamePrimaryLayers(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findSameSecondaryLayers(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Returns Nothing explicitly, for every input.
    ''' </summary>
    Public Function findDataBox(ByVal index() As Integer) As Integer()

        Return Nothing

    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function findSameSizes(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function findSameResistance(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function findSameName(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function findSameFriction(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function FindSamePQ(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function findSameStage(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function findSameContaminant(ByVal index() As Integer) As Integer()

    End Function

    ''' <summary>
    ''' Returns Nothing explicitly.
    ''' </summary>
    Public Function findExcluded(ByVal index() As Integer) As Integer()

        Return Nothing

    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function findConnectedMesh(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Nothing for any index array.
    ''' </summary>
    Public Function findSameGroup(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Takes no arguments and returns Nothing.
    ''' </summary>
    Public Function findTwoLooseEnds() As Integer()


    End Function

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub ScaleCoordinates()

    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub ScaleAirwaySize()

    End Sub

#End Region

#Region "File Menu"

    ''' <summary>
    ''' Empty body. The axis reversal and mirror subs below are empty as well, so calling them in
    ''' any order changes no coordinates.
    ''' </summary>
    Public Sub SwapAxis()


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub ReverseYAxis()

    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub ReverseXAxis()

    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub MirrorXAxis()

    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub MirrorYAxis()

    End Sub

    ''' <summary>
    ''' Private. mx is not read.
    ''' </summary>
    Private Function ExpandBoundingBox(ByVal ln As linesegmentLocal, ByVal mx As Single) As linesegmentLocal

    End Function

    ''' <summary>
    ''' selection is ByRef but never reassigned, so the caller's list reference is unchanged.
    ''' </summary>
    Public Function BoundingBox(ByRef selection As List(Of Integer)) As linesegmentLocal


    End Function


    ''' <summary>
    ''' Given a point in local coordinates (x,z,y) and a bounding box in local coordinates (x,z,y) as a line segment, return true if the point is inside the bounding box.
    ''' </summary>
    ''' <param name="localPoint">Point to test inside the bounding box.</param>
    ''' <param name="box">The bounding box as a line segment.</param>
    ''' <returns>True if the point is inside the bounding box.</returns>
    Public Function PointInsideLineSegmentLocal(ByRef localPoint As SharpDX.Vector3, ByRef box As linesegmentLocal) As Boolean

        ' Every point counts as inside, even one far outside box or a box whose corners are
        ' reversed.
        Return True

    End Function

    ''' <summary>
    ''' Bind nodes based on their distance to their nearest neighbouring airway 
    ''' </summary>
    ''' <param name="bindDistance"></param>
    ''' <param name="action">= 0 no action, = 1 tag, = 2 delete</param>
    ''' <returns></returns>
    Public Function BindJunctions(ByVal bindDistance As Single, ByVal action As Integer, Optional ByVal passNumber As Integer = 1, Optional ByVal updateGraphics As Boolean = True) As Integer


    End Function

    ''' <summary>
    ''' A reference wrapper around one value. Storing it in a dictionary lets a caller replace Value
    ''' through a lookup, as in airwaysBounds(k).Value = seg, without writing the entry back.
    ''' </summary>
    Public Class MutableHolder(Of T)
        ''' <summary>
        ''' Public field, read and written directly, with no property logic.
        ''' </summary>
        Public Value As T

        Public Sub New(ByVal newValue As T)

        End Sub

    End Class

    ''' <summary>
    ''' Result carrier: FindClosestAirway returns it, and SearchAirwaysInRange's answers stack holds
    ''' it. Only Distance and AirwayIndex are stored as fields.
    ''' </summary>
    Public Class SearchAirwayResult


        Public Sub New(foundAirwayIndex As Integer, foundPoint As SharpDX.Vector3, closestDistance As Single)

        End Sub

        ''' <summary>
        ''' A new instance with no assignment has Distance = 0 and AirwayIndex = 0.
        ''' </summary>
        Public Distance As Single
        ''' <summary>
        ''' Starts at 0 like Distance.
        ''' </summary>
        Public AirwayIndex As Integer

    End Class

    ''' <summary>
    ''' Private pair of integers. Both start at 0.
    ''' </summary>
    Private Class IndexPair
        Public First As Integer
        Public Second As Integer

    End Class

    ''' <summary>
    ''' Carries a start and an end index to SearchAirwaysInRange as its threadIndex argument. Both
    ''' fields start at 0.
    ''' </summary>
    Public Class ThreadIndexRange
        Public StartIndex As Integer
        Public EndIndex As Integer

    End Class

    ''' <summary>
    ''' Private. The SearchAirwayResult result is Nothing for any node, distance or bounds.
    ''' </summary>
    Private Function FindClosestAirway(ByVal nodeIndex As Integer, ByVal bindDistance As Single, ByVal pairNumber As Integer, ByVal pii As List(Of Integer),
                      ByVal airwaysBounds As Dictionary(Of Integer, MutableHolder(Of linesegmentLocal))) As SearchAirwayResult

    End Function

    ''' <summary>
    ''' answers is a ConcurrentStack, which accepts Push from several threads at once and enumerates
    ''' last-in-first-out, so collected results do not come back in index order. It is passed ByRef,
    ''' but the body neither replaces nor fills it.
    ''' </summary>
    Private Sub SearchAirwaysInRange(ByVal pairNumber As Integer, ByVal threadIndex As ThreadIndexRange, ByVal pii As List(Of Integer),
                      ByVal airwaysBounds As Dictionary(Of Integer, MutableHolder(Of linesegmentLocal)), ByVal bindDistance As Single, ByRef answers As ConcurrentStack(Of SearchAirwayResult))


    End Sub

    ''' <summary>
    ''' actionTaken is ByRef and never assigned, so a caller's running count is unchanged.
    ''' updateGraphics defaults to True.
    ''' </summary>
    Private Sub BindNodeToPoint(ByVal pairNumber As Integer, ByVal nodeIdx As Integer, ByVal closestPoint As SharpDX.Vector3, ByRef actionTaken As Integer, Optional ByVal updateGraphics As Boolean = True)

    End Sub

    ''' <summary>
    ''' Returns 0.
    ''' </summary>
    Public Function SelectionFilterCount() As Integer

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function SelectionFilterArray() As Integer()

    End Function

    ''' <summary>
    ''' Returns 0.
    ''' </summary>
    Public Function SelectionFilterArrayNumber() As Integer

    End Function

    ''' <summary>
    ''' Returns 0 for any distance and action.
    ''' </summary>
    Public Function BindIntersections(ByVal bindDistance As Single, ByVal action As Integer, Optional ByVal updateGraphics As Boolean = True) As Integer

    End Function

    ''' <summary>
    ''' Returns 0 for any distance and action.
    ''' </summary>
    Public Function BindIntersectionsOLD(ByVal bindDistance As Single, ByVal action As Integer) As Integer

    End Function

    ''' <summary>
    ''' Returns 0.
    ''' </summary>
    Public Function RemoveExactDuplicatesAndZeroLength() As Integer

    End Function

    ''' <summary>
    ''' This and the list and preset getters that follow return Nothing as their Object() result. A
    ''' combo box's Items.AddRange, for example, throws ArgumentNullException on it, so callers
    ''' should test the result before binding it.
    ''' </summary>
    Public Function getFanVariants(ByVal fanName As String, ByVal includeJetFans As Boolean) As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing whatever includeJetFans is.
    ''' </summary>
    Public Function getFanListMain(ByVal includeJetFans As Boolean) As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getFanListAll() As Object()

    End Function

    ''' <summary>
    ''' The List result is Nothing.
    ''' </summary>
    Public Function GetFanList() As List(Of VentsimObjects.FanInfo)

    End Function

    ''' <summary>
    ''' Private. The FanInfo result is Nothing for any fan and index.
    ''' </summary>
    Private Function CreateFanInfo(ByVal fan As VentsimObjects.Fan, ByVal index As Integer) As VentsimObjects.FanInfo

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getJetFanList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getFanBothList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing, typed only as Object.
    ''' </summary>
    Friend Function GetFanListObject() As Object

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getRegulatorPresets() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getFilterPresets() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getVehiclePresets() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function GetDustProfileList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getExplosivePresets() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getDoorPresets() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getTunnelList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing whatever getAll is.
    ''' </summary>
    Public Function GetAirTypeList(ByVal getAll As Boolean) As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing whatever getAll is.
    ''' </summary>
    Public Function GetPlayerList(ByVal getAll As Boolean) As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function GetRefLayers() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing whatever getAll is.
    ''' </summary>
    Public Function GetSlayerList(ByVal getAll As Boolean) As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getGasList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getWetList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getLeakList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getRoomActivityList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getDuctHeatTransferList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getResList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing for both values of includeAuto.
    ''' </summary>
    Public Function getKList(ByVal includeAuto As Boolean) As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getShockList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getRockkListOnly() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getShockListOnly() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getShockListX() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getGasNamesList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getAllUnitNames() As Object()

    End Function

    ''' <summary>
    ''' The String() result is Nothing.
    ''' </summary>
    Public Function getAllUnitNamesAsString() As String()

    End Function

    ''' <summary>
    ''' Returns 0 for any name.
    ''' </summary>
    Public Function getUnitFromName(ByVal name As String) As Integer

    End Function

    ''' <summary>
    ''' Parameterless overload. The next one takes a metric flag. Both return Nothing.
    ''' </summary>
    Public Function getAllUnitTypes() As Object()

    End Function

    ''' <summary>
    ''' Overload with a metric flag. It also returns Nothing.
    ''' </summary>
    Public Function getAllUnitTypes(ByVal metric As Boolean) As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing for any input, so even a non-empty sensor array comes back as Nothing.
    ''' </summary>
    Public Function ValidateSensorArray(ByVal sensorArray() As TypeVentsimSensor) As TypeVentsimSensor()

    End Function

    ''' <summary>
    ''' Overload taking an item number. The parameterless overload below returns a typed List
    ''' instead of Object. Both give Nothing.
    ''' </summary>
    Public Function GetSensorCatAll(ByVal item As Integer) As Object

    End Function

    ''' <summary>
    ''' Returns True for every combination of flags, angle and distance.
    ''' </summary>
    Public Function FilterAll(ByVal actionBind As Integer, ByVal actionDup As Integer, ByVal chkDupExact As Boolean, ByVal chkDupSimilar As Boolean, ByVal chkDupRev As Boolean, ByVal dupAngle As Single, ByVal dupDist As Single) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Parameterless overload. The List result is Nothing.
    ''' </summary>
    Public Function GetSensorCatAll() As List(Of TypeComboPair)

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function GetFirePresets() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function GetRoomFirePresets() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function GetDoorFirePresets() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function GetLogList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getCombinedCombustableList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getCombustableList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function GetBatteryCombustibleList() As Object()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function getHeatList() As Object()

    End Function

    ''' <summary>
    ''' collection is ByRef but not reassigned. The returned array is Nothing.
    ''' </summary>
    Public Function SimplifyPoints(ByRef collection() As lineSegmentTrue) As lineSegmentTrue()

    End Function

    ''' <summary>
    ''' Returns Nothing for any selection.
    ''' </summary>
    Public Function FilterStageConflicts(ByVal selection() As Integer) As Integer()

    End Function

    ''' <summary>
    ''' Returns 0 whatever thresholds and flags are given.
    ''' </summary>
    Public Function Simplify(ByVal MinAngle As Single, ByVal MinLength As Single, ByVal CheckR As Boolean, ByVal CheckK As Boolean, ByVal CheckS As Boolean, ByVal ChkCombine As Boolean) As Integer

    End Function

    ''' <summary>
    ''' Returns 0.
    ''' </summary>
    Public Function FindDuplicatesAdjacent(ByVal MinAngle As Single, ByVal MinDist As Single, ByVal action As Integer) As Integer

    End Function

    ''' <summary>
    ''' The nested list result is Nothing.
    ''' </summary>
    Public Function GetDuplicates(ByVal selection() As Integer, ByVal looped As Boolean) As List(Of List(Of Point))

    End Function

    ''' <summary>
    ''' Returns 0.
    ''' </summary>
    Public Function FindDuplicates(ByVal ExactDupes As Boolean, ByVal loopedAsWell As Boolean, ByVal action As Integer) As Integer

    End Function

    ''' <summary>
    ''' Argument type for UpdateFilterProgress. Stage, PassNumber and Progress are public fields
    ''' that start as Nothing, 0 and 0.
    ''' </summary>
    Public Class FilterProgressEventArgs
        Inherits EventArgs

        Public Stage As String
        Public PassNumber As Integer
        Public Progress As Integer

    End Class

    ''' <summary>
    ''' Raising an event with no subscribers does nothing. Handlers run on the raising thread, so a
    ''' WinForms handler that updates controls from a worker thread must marshal through Invoke.
    ''' </summary>
    Public Event UpdateFilterProgress As EventHandler(Of FilterProgressEventArgs)
    ''' <summary>
    ''' Uses plain EventArgs, so handlers receive no progress data, only the signal.
    ''' </summary>
    Public Event CloseFilterProgress As EventHandler(Of EventArgs)

    ''' <summary>
    ''' Bind nodes based on their distance to their nearest neighbouring airway 
    ''' </summary>
    ''' <param name="bindDistance"></param>
    ''' <param name="action">= 0 no action, = 1 tag, = 2 delete, = 3 merge</param>
    ''' <returns></returns>
    Public Async Function BindNodeEnds(ByVal bindDistance As Single, ByVal action As Integer, Optional ByVal junctions As Boolean = False, Optional ByVal passNumber As Integer = -1) As Task(Of Integer)


    End Function

    ''' <summary>
    ''' Result type for FindClosestNode. Only Distance and NodeIndex are kept as fields.
    ''' </summary>
    Public Class SearchNodeResult


        Public Sub New(foundNode As Integer, foundPoint As SharpDX.Vector3, closestDistance As Single)

        End Sub

        ''' <summary>
        ''' A fresh instance reads Distance = 0 and NodeIndex = 0.
        ''' </summary>
        Public Distance As Single
        ''' <summary>
        ''' Starts at 0, like Distance.
        ''' </summary>
        Public NodeIndex As Integer

    End Class

    ''' <summary>
    ''' Private. Returns Nothing for any index, distance or list.
    ''' </summary>
    Private Function FindClosestNode(ByVal index As Integer, ByVal maxDistance As Single, ByVal pii As List(Of SortableNodeIndex)) As SearchNodeResult

    End Function

    ''' <summary>
    ''' Returns 0. VRT defaults to False.
    ''' </summary>
    Public Function DrapeToReference(ByVal Flag2D As Boolean, ByVal Flag3D As Boolean, Optional ByVal VRT As Boolean = False) As Integer

    End Function

    ''' <summary>
    ''' Returns 0. VRT defaults to False.
    ''' </summary>
    Public Function RegisterToReferenceSlow(ByVal Flag2D As Boolean, ByVal Flag3D As Boolean, Optional ByVal VRT As Boolean = False) As Integer

    End Function

    ''' <summary>
    ''' refPoint is ByRef but not changed. The result is the zero vector.
    ''' </summary>
    Private Function ProjectToReference(ByRef refPoint As SharpDX.Vector3, ByVal Flag2D As Boolean, ByVal Flag3D As Boolean) As SharpDX.Vector3

    End Function

    ''' <summary>
    ''' Marked Async but contains no Await, so a call runs to the end on the caller's thread and
    ''' returns an already-completed Task whose Result is 0.
    ''' </summary>
    Public Async Function BindNodesJunctions(ByVal bindDistance As Single, ByVal action As Integer) As Task(Of Integer)


    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findSingleLooseEnd() As Integer()


    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findSameShock(ByVal index() As Integer) As Integer()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findSameFan(ByVal index() As Integer) As Integer()

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findSameAirType(ByVal index() As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findSameHeat(ByVal index() As Integer) As Integer()

    End Function

    ''' <summary>
    ''' Returns Nothing for every sameType value.
    ''' </summary>
    Public Function FindSame(ByVal sameType As Integer, ByVal editSelection() As Integer) As Integer()


    End Function

#End Region

#Region "Refs"

    ''' <summary>
    ''' linkMap and nodeMap are ByRef and left as passed. The result is Nothing.
    ''' </summary>
    Public Function findConnectedRefSegments(ByVal index As Integer, ByRef linkMap() As Point, ByRef nodeMap() As NodeLinkMap) As Integer()


    End Function

    ''' <summary>
    ''' Returns Nothing for any index.
    ''' </summary>
    Public Function findConnectedSegments(ByVal index As Integer) As Integer()


    End Function

    ''' <summary>
    ''' The Point() result is Nothing.
    ''' </summary>
    Public Function findConnectedVent(ByVal selection() As Integer) As Point()


    End Function

    ''' <summary>
    ''' Clip defaults to False. The result is Nothing.
    ''' </summary>
    Public Function findFencedAirwaysInside(ByVal windowShape As WindowBox, ByVal allInside As Boolean, Optional Clip As Boolean = False) As Integer()


    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findFencedAirwaysOutside(ByVal windowShape As WindowBox, ByVal allOutside As Boolean) As Integer()


    End Function

    ''' <summary>
    ''' countDeleted is ByVal, so the caller's variable is not updated. Returns True for every flag
    ''' combination.
    ''' </summary>
    Public Function DeleteSelectedAirways(ByVal countDeleted As Integer, ByVal stageWarning As Boolean, ByVal ductOnly As Boolean) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns True. countDeleted is passed by value.
    ''' </summary>
    Public Function DeleteUnSelectedAirways(ByVal countDeleted As Integer) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns True for any window shape.
    ''' </summary>
    Public Function DeleteFencedReferencesOutside(ByVal windowshape As WindowBox) As Boolean

        Return True

    End Function
    ''' <summary>
    ''' Returns True for any window shape.
    ''' </summary>
    Public Function DeleteFencedReferencesInside(ByVal windowshape As WindowBox) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns True whether reportMessage is True or False.
    ''' </summary>
    Public Function DeleteReferences(ByVal selectedReference() As ReferenceIndex, ByVal selectedReferenceText() As Integer, Optional reportMessage As Boolean = True) As Boolean

        Return True

    End Function


    ''' <summary>
    ''' Returns True regardless of is3d.
    ''' </summary>
    Public Function ConvertReferencesIntoAirwaysSphere(ByVal windowshape As WindowBox, ByVal is3d As Boolean) As Boolean

        Return True

    End Function
    ''' <summary>
    ''' Returns True.
    ''' </summary>
    Public Function ConvertUsingSkeletonisationPartOne(ByVal windowshape As WindowBox) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns True for any click point.
    ''' </summary>
    Public Function ConvertUsingSkeletonisationPartTwo(ByVal pointClick As SharpDX.Vector3) As Boolean

        Return True

    End Function

    Public Function findNextPoint(ByVal pointIndex As Integer, ByVal pointPosition As SharpDX.Vector3,
                                  ByRef tempPointCloud() As SharpDX.Vector3, ByRef searchEllipse As Single) As Boolean

        ' Reports True without changing tempPointCloud or searchEllipse, which are both ByRef.
        Return True

    End Function

    ''' <summary>
    ''' Private. Returns the Single default 0 for any three points.
    ''' </summary>
    Private Function SignedArea(p0 As PointF, p1 As PointF, p2 As PointF) As Single


    End Function

    Private Function SegmentsIntersect(p1 As PointF, p2 As PointF, p3 As PointF, p4 As PointF) As Boolean

        ' Returns True for any four points, including segments that are parallel or far apart.
        Return True

    End Function


    ''' <summary>
    ''' Returns Nothing explicitly, for every flag pair.
    ''' </summary>
    Public Function findAllDXF(ByVal Is3D As Boolean, ByVal is2d As Boolean) As ReferenceIndex()


        Return Nothing

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function FindIrregularSelection(ByVal Points As List(Of System.Drawing.Point), ByVal airwayNeedToBeFullyIn As Boolean) As Integer()


    End Function

    Public Function findFencedDXF(ByVal windowShape As WindowBox, ByVal allInside As Boolean, Optional ByVal clip As Boolean = False, Optional ByVal hideOutOfFence As Boolean = False) As ReferenceIndex()

        ' Returns Nothing. clip and hideOutOfFence both default to False.
        Return Nothing

    End Function

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub ResetAllDisplayLevels(ByVal formNumber As Integer)

    End Sub


    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findFencedDXFLines(ByVal windowShape As WindowBox, ByVal allInside As Boolean) As ReferenceIndex()


    End Function

    ''' <summary>
    ''' The PointF() result is Nothing.
    ''' </summary>
    Public Function findFencedAirways(ByVal windowShape As WindowBox) As PointF()


    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function findFencedNodes(ByVal windowShape As WindowBox, ByVal allInside As Boolean) As PointF()


    End Function


#End Region

#Region "Levels"


    ''' <summary>
    ''' doNotReturnLevels defaults to False. The result is Nothing either way.
    ''' </summary>
    Public Function setCustomLevels(ByVal formNumber As Integer, Optional ByVal doNotReturnLevels As Boolean = False) As Integer()


    End Function

    Public Function LoneEntry(ByVal index As Integer) As Boolean

        ' True for any index, including negatives or values past the last airway. No array is
        ' indexed, so none of them throws.
        Return True

    End Function

    Public Function LoneExit(ByVal index As Integer) As Boolean

        ' Same as LoneEntry: True for every index.
        Return True

    End Function

    Public Function LoneEntryQuick(ByVal index As Integer) As Boolean

        ' True for every index.
        Return True

    End Function

    Public Function LoneExitQuick(ByVal index As Integer) As Boolean

        ' True for every index.
        Return True

    End Function

    Public Function LoneEntryQuickWaterwayConveyor(ByVal index As Integer) As Boolean

        ' True for every index.
        Return True

    End Function

    Public Function LoneExitQuickWaterwayConveyor(ByVal index As Integer) As Boolean

        ' True for every index.
        Return True

    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function setLevelSelection(ByVal formNumber As Integer) As Integer()


    End Function

    ''' <summary>
    ''' Three overloads are told apart by argument count: none, one (formNumber) or two (i,
    ''' formNumber). Every one returns True.
    ''' </summary>
    Public Function VisibilityManagerAirways() As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Two-argument overload. Any airway on any form is reported visible.
    ''' </summary>
    Public Function VisibilityManagerAirways(ByVal i As Integer, ByVal formNumber As Integer) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Private. Returns True for every airway and form.
    ''' </summary>
    Private Function IsOnVisibleLevel(airwayIndex As Integer, formNumber As Integer) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' One-argument overload, chosen for calls such as VisibilityManagerAirways(2).
    ''' </summary>
    Public Function VisibilityManagerAirways(ByVal formNumber As Integer) As Boolean

        Return True

    End Function


#End Region


#Region "Attributes"
    ''' <summary>
    ''' Sets default attributes and saves in proporisations table.
    ''' </summary>
    ''' <param name="defaultsCopy">The class with the attributes.</param>
    ''' <param name="index">The range of indexes to work on.</param>
    Public Sub SetAttributes(ByRef defaultsCopy As copyBy, ByVal index() As Integer)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub SetAttributesRooms(ByRef defaultsCopy As copyBy, ByVal index() As Integer)

    End Sub

    ''' <summary>
    ''' Sets default attributes for airway, but does not record in undo, or save proporisations table.
    ''' </summary>
    ''' <param name="defaultsCopy">The class with the attributes.</param>
    ''' <param name="index">The index to work on.</param>
    Public Sub SetAttributes(ByRef defaultsCopy As copyBy, ByVal index As Integer)


    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub SetAttributesRoom(ByRef defaultsCopy As copyBy, ByVal index As Integer)

    End Sub

#End Region

#Region "MessageBoxes"

    ''' <summary>
    ''' The dlgTempMessage result is Nothing. hideBox defaults to False and size to
    ''' msgBoxSize.Small.
    ''' </summary>
    Public Function MsgBoxTemporary(ByVal message As String, ByVal title As String, ByVal timeSec As Single, Optional ByVal hideBox As Boolean = False, Optional ByVal size As msgBoxSize = msgBoxSize.Small) As dlgTempMessage
    End Function

    ''' <summary>
    ''' Private fields that start as Nothing, 0 and the default lineSegment2d.
    ''' </summary>
    Private tempMessage As dlgTempMessage

    Private tempMessageCount As Integer

    Private lastSegment As lineSegment2d

    ''' <summary>
    ''' Passing the same index for both airways is accepted. The body is empty.
    ''' </summary>
    Public Sub MergeAirways(ByVal airway0 As Integer, ByVal airway1 As Integer)


    End Sub

    ''' <summary>
    ''' All arguments after Message default to empty strings.
    ''' </summary>
    Public Function MsgBoxCustom(ByVal Message As String,
                   Optional ByVal Title As String = "",
                   Optional ByVal buttonMidName As String = "",
                   Optional ByVal buttonLeftName As String = "",
                   Optional ByVal buttonRightName As String = "",
                   Optional hyper As String = "",
                   Optional hyper2 As String = "",
                   Optional buttonFarLeft As String = "") As dlgCustomMsgBox.Responses


    End Function
    ''' <summary>
    ''' Enable more options in the Message box, Check box, combo box and textbox.
    ''' </summary>
    ''' <param name="Message">Message box text.</param>
    ''' <param name="Title">Form text.</param>
    ''' <param name="defaultValue">Default text for textbox.</param>
    ''' <param name="Check1">Text for check box 1.</param>
    ''' <param name="Check2">Text for check box 2.</param>
    ''' <returns>The string and checkbox selections.</returns>
    Public Function InputBoxCustom(ByVal Message As String,
                   Title As String,
                   defaultValue As String, Check1 As String, Check2 As String) As TypeComboPair

        ' Returns Nothing for any message, default value or check-box texts.
        Return Nothing

    End Function

    ''' <summary>
    ''' String overload told apart by argument count. The result is Nothing.
    ''' </summary>
    Public Function InputBoxCustom(ByVal Message As String,
                   Title As String,
                   defaultValue As String) As String


    End Function

    Public Function InputBoxCustomAllowBlank(ByVal Message As String,
                   Title As String,
                   defaultValue As String) As (String, Boolean)

        ' The result is a value tuple, so Return Nothing gives (Nothing, False). Item1 is Nothing
        ' and Item2 is False, and the tuple itself is never Nothing.
        Return Nothing

    End Function

#End Region

#Region "Variable Converters"


    ''' <summary>
    ''' The String result is Nothing.
    ''' </summary>
    Public Function GetAttributes() As String


    End Function

    ''' <summary>
    ''' airwaySize is ByRef but not changed. The result is Nothing.
    ''' </summary>
    Public Function ToStringV(ByRef airwaySize As VentsimObjects.AirwaySize) As String


    End Function

    ''' <summary>
    ''' Returns True for any form number.
    ''' </summary>
    Public Function ReleaseSelectedLevels(ByVal formNumber As Integer) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Shared. Every triangle on every layer and form is reported visible.
    ''' </summary>
    Public Shared Function ReferenceTriangleIsVisible(ByVal layerIndex As Integer, ByVal index As Integer, ByVal formNumber As Integer) As Boolean

        Return True

    End Function
#End Region

#Region "Triangle Operations"

    ''' <summary>
    ''' Shared and empty.
    ''' </summary>
    Friend Shared Sub ResetReferenceTriangles(ByVal layerIndex As Integer)

    End Sub

    ''' <summary>
    ''' Empty body.
    ''' </summary>
    Public Sub UpdateHVACVisibility()

    End Sub

    ''' <summary>
    ''' Private Shared and empty.
    ''' </summary>
    Private Shared Sub UpdateLayerVisibility(ByVal layer As Integer, ByVal formNumber As Integer)
    End Sub

    ''' <summary>
    ''' Shared. Every reference line is reported visible.
    ''' </summary>
    Public Shared Function ReferenceLineIsVisible(ByVal layerIndex As Integer, ByVal index As Integer, ByVal formNumber As Integer) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Shared. Every reference text is reported visible.
    ''' </summary>
    Public Shared Function ReferenceTextIsVisible(ByVal layerIndex As Integer, ByVal index As Integer, ByVal formNumber As Integer) As Boolean

        Return True

    End Function

#End Region

#Region "Doors"

    ''' <summary>
    ''' Told apart from the copy overload below by its first argument type. drawingDoor defaults to
    ''' False and setExit to True. Returns Nothing.
    ''' </summary>
    Public Shared Function CreateDoor(mouseRayP0 As SharpDX.Vector3, mouseRayP1 As SharpDX.Vector3, Optional drawingDoor As Boolean = False, Optional ByVal setExit As Boolean = True) As VentsimObjects.Door
    End Function
    ''' <summary>
    ''' Copy overload. The Door result is Nothing.
    ''' </summary>
    Public Shared Function CreateDoor(originalDoor As VentsimObjects.Door) As VentsimObjects.Door
    End Function

#End Region

#Region "Rooms"

    ''' <summary>
    ''' Point-list overload, told apart from the copy overload by argument count. Returns Nothing.
    ''' </summary>
    Public Shared Function CreateRoom(points As List(Of PointF), offset As SharpDX.Vector3) As VentsimObjects.Room
    End Function
    ''' <summary>
    ''' Copy overload. Returns Nothing.
    ''' </summary>
    Public Shared Function CreateRoom(originalRoom As VentsimObjects.Room) As VentsimObjects.Room
    End Function

    ''' <summary>
    ''' Returns Nothing for any list, including one already clockwise.
    ''' </summary>
    Public Shared Function MakePointsClockwise(points As List(Of PointF)) As List(Of PointF)
    End Function

    ''' <summary>
    ''' Room overload. The result is 0. The points-and-height overload also yields 0.
    ''' </summary>
    Public Shared Function CalculateRoomVolume(room As VentsimObjects.Room) As Double
    End Function

    ''' <summary>
    ''' Calculates the volume of a room.
    ''' </summary>
    ''' <param name="points"></param>
    ''' <param name="height"></param>
    ''' <returns></returns>
    Public Shared Function CalculateRoomVolume(points As List(Of PointF), height As Single) As Double
    End Function

    ''' <summary>
    ''' Returns 0 for any list, including Nothing or fewer than three points.
    ''' </summary>
    Public Shared Function CalculateRoomArea(points As List(Of PointF)) As Double
    End Function

    ''' <summary>
    ''' Shared and empty.
    ''' </summary>
    Public Shared Sub SetExitDoor(door As VentsimObjects.Door, Gdoor As CyreVan.Door)
    End Sub

    ''' <summary>
    ''' leaveDoors defaults to False. The body is empty.
    ''' </summary>
    Public Shared Sub DeleteRoom(_index As Integer, Optional leaveDoors As Boolean = False)
    End Sub

    ''' <summary>
    ''' Gets the visibility of a room
    ''' </summary>
    ''' <param name="index"></param>
    ''' <returns></returns>
    Public Shared Function GetRoomVisibility(index As Integer) As Integer
    End Function

    ''' <summary>
    ''' Gets door visibility
    ''' </summary>
    ''' <param name="index">The door index</param>
    ''' <returns></returns>
    Public Shared Function GetDoorVisibility(index As Integer) As Integer
    End Function

    ''' <summary>
    ''' Gets all of the fenced rooms.
    ''' </summary>
    ''' <param name="windowShape"></param>
    Public Shared Function FindFencedRooms(windowShape As WindowBox, invert As Boolean) As Integer()
    End Function


    ''' <summary>
    ''' Gets all of the fenced doors.
    ''' </summary>
    ''' <param name="windowShape"></param>
    Public Shared Function FindFencedDoors(windowShape As WindowBox, invert As Boolean) As Integer()
    End Function

    ''' <summary>
    ''' Deletes the array of rooms and corresponding doors (exits).
    ''' </summary>
    ''' <param name="rooms">Array of selected rooms to delete.</param>
    ''' <param name="verify">Ask user if sure before deleting. Default is true.</param>
    Public Shared Function DeleteRooms(rooms() As Integer, Optional verify As Boolean = True) As Boolean
        ' Returns True even when verify is True, and no prompt is shown.
        Return True
    End Function

    ''' <summary>
    ''' Sets room selection for the selected rooms
    ''' </summary>
    ''' <param name="selectedRooms"></param>
    ''' <param name="selected">bool</param>
    Public Shared Sub SetRoomSelection(selectedRooms() As Integer, selected As Boolean)
    End Sub

    ''' <summary>
    ''' Sets the door selections for the array of doors
    ''' </summary>
    ''' <param name="selectedDoors">Array of selected doors.</param>
    ''' <param name="selected">Bool.</param>
    Public Shared Sub SetDoorSelection(selectedDoors() As Integer, selected As Boolean)
    End Sub

    ''' <summary>
    ''' Sets the room to selected.
    ''' </summary>
    Public Shared Sub SetAllRoomSelection(selected As Boolean)
    End Sub

    ''' <summary>
    ''' Sets the future highlight status.
    ''' </summary>
    ''' <param name="highlightedRooms">Rooms to set future highlight.</param>
    ''' <param name="highlighted">Future highlight</param>
    Public Shared Sub SetRoomHighlight(highlightedRooms() As Integer, highlighted As Boolean)
    End Sub


    ''' <summary>
    ''' Gets the array of selected rooms
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetSelectedRooms() As Integer()
    End Function

    ''' <summary>
    ''' Get the array of selected doors
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetSelectedDoors() As Integer()
    End Function

    ''' <summary>
    ''' Create a curve
    ''' </summary>
    ''' <param name="startPos"></param>
    ''' <param name="dir"></param>
    ''' <param name="nSubs"></param>
    ''' <param name="theta"></param>
    ''' <returns></returns>
    Public Shared Function CreateCurve2D(startPos As SharpDX.Vector3, dir As SharpDX.Vector3, nSubs As Integer, theta As Single, radius As Single, Optional ByVal reverse As Boolean = False) As SharpDX.Vector2()
    End Function

    ''' <summary>
    ''' Get the text position on curve
    ''' </summary>
    ''' <param name="startPos"></param>
    ''' <param name="dir"></param>
    ''' <param name="theta"></param>
    ''' <returns></returns>
    Public Shared Function GetCurveTextPosition(startPos As SharpDX.Vector3, dir As SharpDX.Vector3, theta As Single, radius As Single, Optional ByVal reverse As Boolean = False) As SharpDX.Vector3
    End Function
#End Region

#Region "Draw Tools"

    ''' <summary>
    ''' The endV and startV vectors are ByRef but left unchanged. The Double result is 0.
    ''' </summary>
    Public Shared Function CorrectForAxisLockedDrawTool(ByRef endV As SharpDX.Vector3, ByRef startV As SharpDX.Vector3) As Double
    End Function

    ''' <summary>
    ''' Empty body. The ByRef vectors keep their values.
    ''' </summary>
    Public Shared Sub XZCorrectForAxisLockedDrawTool(angle As Double, ByRef endV As SharpDX.Vector3, ByRef startV As SharpDX.Vector3)
    End Sub

    ''' <summary>
    ''' Empty body. The ByRef vectors keep their values.
    ''' </summary>
    Public Shared Sub YZCorrectForAxisLockedDrawTool(angle As Double, ByRef endV As SharpDX.Vector3, ByRef startV As SharpDX.Vector3)
    End Sub
    ''' <summary>
    ''' Empty body, like the other axis-lock helpers.
    ''' </summary>
    Public Shared Sub Plane45CorrectForAxisLockedDrawTool(angle As Double, ByRef endV As SharpDX.Vector3, ByRef startV As SharpDX.Vector3)
    End Sub

#End Region

#Region "Smoothing Level Floor and Roofs"

    ''' <summary>
    ''' Wrapper function for determining conduit selections when running thru opengl for speed reasons.
    ''' </summary>
    ''' <param name="i"></param>
    ''' <param name="includeTheUnselectable"> This condition excludes a lined surface - which is usuall a surface line</param>
    ''' <returns></returns>
    Public Function ConduitIsSelectedAndSelectable(i As Integer, Optional ByVal includeTheUnselectable As Boolean = False) As Boolean

        ' True for every index, whatever includeTheUnselectable is.
        Return True

    End Function


    Public Function ConduitIsSelectable(ByVal i As Integer) As Boolean

        ' True for every index.
        Return True

    End Function
    ''' <summary>
    '''  Loop through the vertices and smooth the levels based on either the original roof and floor, or the newly created roof and floor.
    ''' </summary>
    ''' <param name="newPercentage">Smoothing percentage. If it is 120 then expand by 20% more.</param>
    ''' <param name="replaceLayers">If the layers should be replaced.</param>
    Public Sub SimplifyLayers(newPercentage As Integer, replaceLayers As Boolean)
    End Sub

    ''' <summary>
    ''' Empty body, so offset and newPercentage have no effect.
    ''' </summary>
    Friend Sub SmoothLayerLevels(offset As Single, newPercentage As Single)

    End Sub

#End Region

End Class
