' Declares the editing, selection, search, filtering, waterway, image-capture and dialog members
' of a network manager class, along with the result structures, event arguments and helper types
' those members use. In the bodies as written, each Boolean function returns True, each numeric
' function returns 0, and each object, array, string or structure function returns Nothing. Subs
' and ByRef parameters are left as the caller passed them. No method body reads or writes the
' class fields or raises its events, so no state passes between calls and the calls need no
' particular order.
Imports System.Drawing.Imaging
Imports System.Math
Imports QualaTro
Imports VentsimObjects

''' <summary>
''' An instance class with no Shared members, so each object keeps its own vIndex, cancel flag, find
''' buffer, counter and pending message box.
''' </summary>
Public Class clsManagerAction
    ''' <summary>
    ''' Has no initializer, so it is 0 on each new instance until a caller assigns it.
    ''' </summary>
    Public vIndex As Integer

#Region " Global network optimisation"
    ''' <summary>
    ''' Value type returned by GetOptimised. Assigning it copies every field, including the nested
    ''' detail, so changing a caller's copy never changes another copy.
    ''' </summary>
    Public Structure typeOptimise
        ''' <summary>
        ''' A nested structure, reached as result.detail.field. It is copied along with the outer
        ''' value.
        ''' </summary>
        Public detail As typeOptimisedDetail
        ''' <summary>
        ''' In a default-initialized value, both report strings are Nothing.
        ''' </summary>
        Public report As String
        Public report2 As String
        ''' <summary>
        ''' Each savings figure is a Double, so a default value reads 0.0 in all six of them.
        ''' </summary>
        Public globalCostSavings As Double
        Public globalMiningSavings As Double
        Public globalVentCapSavings As Double
        Public globalVentTotalSavings As Double
        Public globalVentAnnualSavings As Double
        Public globalPowerSavings As Double
        ''' <summary>
        ''' These two sizes are 0.0 unless assigned, the same as every other Double here.
        ''' </summary>
        Public dimension1 As Double
        Public dimension2 As Double
        ''' <summary>
        ''' In a default-initialized typeOptimise, this flag and the two inconsistency flags below
        ''' it are all False.
        ''' </summary>
        Public smallerAirway As Boolean 'aread is smaller
        Public inconsistantAirwayShape As Boolean
        Public inconsistantAirwaySize As Boolean 'dimension1
    End Structure

#End Region

#Region "Filtering"
    ''' <summary>
    ''' The four begin* fields and the four lowest* fields match up by suffix: Cost, Vent, Mine and
    ''' VentCap. airwayNumber and optimString complete each entry.
    ''' </summary>
    Public Structure typeOptimisedDetail
        Public beginCost As Double
        Public beginVent As Double
        Public beginMine As Double
        Public beginVentCap As Double
        Public airwayNumber As Integer
        Public lowestCost As Double
        Public lowestVent As Double
        Public lowestMine As Double
        Public lowestVentCap As Double
        Public optimString As String

        ''' <summary>
        ''' The parameter order differs from the field order. airNum comes first, then the four
        ''' begin values, then the four lowest values, then oString. Positional arguments must
        ''' follow this list, not the declaration order above.
        ''' </summary>
        Public Sub New(airNum As Integer, bCost As Double, bVent As Double, bMine As Double, bVentCap As Double, lCost As Double, lVent As Double, lMine As Double, lVentCap As Double, oString As String)
        End Sub
    End Structure

#End Region

    ''' <summary>
    ''' Public, so any holder of the instance can set it. It starts False on each instance.
    ''' </summary>
    Public CancelFilterOperation As Boolean

    ''' <summary>
    ''' Declared without bounds, so it is Nothing until an array is assigned. Reading Length or an
    ''' element before then throws NullReferenceException.
    ''' </summary>
    Public FindBuffer() As Integer
    ''' <summary>
    ''' A Dim at class level is Private in VB, so only this class can see the counter. It starts at
    ''' 0.
    ''' </summary>
    Dim internalCounter As Integer
    ''' <summary>
    ''' Private and Nothing until assigned.
    ''' </summary>
    Dim TempMessageBox As dlgTempMessage

    ''' <summary>
    ''' Handlers receive a FilterProgressEventArgs holding stage text, pass number and progress.
    ''' RaiseEvent calls handlers synchronously, on the thread that raises the event.
    ''' </summary>
    Public Event UpdateFilterProgress As EventHandler(Of FilterProgressEventArgs)
    ''' <summary>
    ''' Uses plain EventArgs, so this signal carries no data beyond the sender.
    ''' </summary>
    Public Event CloseFilterProgress As EventHandler(Of EventArgs)

    ''' <summary>
    ''' Returns True for any selection, including Nothing or an empty array, without reading
    ''' selectedAirways.
    ''' </summary>
    Public Function HasOtherStages(selectedAirways As Integer()) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns Nothing whatever obj is, so this body produces no copy.
    ''' </summary>
    Public Function CloneObject(obj As Object) As Object
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing for every length, including 0 and negative values.
    ''' </summary>
    Public Function GetRandomString(length As Integer) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 0 for every name, the same as FindLayerS below.
    ''' </summary>
    Public Function FindLayerP(name As String) As Integer
        Return 0
    End Function

    Public Function FindLayerS(name As String) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' page is ByRef, so a body could replace the caller's Control reference. This one leaves both
    ''' the reference and its font unchanged.
    ''' </summary>
    Public Sub MakeSmallFont(ByRef page As Control, size As Single)
    End Sub

    ''' <summary>
    ''' The two index parameters use -1 as their omitted value, so a caller passing only
    ''' showEditFormOnly gets -1 for both.
    ''' </summary>
    Public Sub ShowEditForm(Optional showEditFormOnly As Boolean = False, Optional startingIndex As Integer = -1, Optional editTabIndex As Integer = -1)
    End Sub

    ''' <summary>
    ''' Returns Nothing for any airway array and factor. commitUndo is True unless a caller passes
    ''' False.
    ''' </summary>
    Public Function Dessicate(airways As Integer(), factorLength As Single, Optional commitUndo As Boolean = True) As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' The two flags and two temperatures are ByRef, but this body assigns none of them, so each
    ''' keeps the value the caller supplied.
    ''' </summary>
    Friend Sub CalculateWaterwayTemperature(ByRef isHeated As Boolean, ByRef isCooled As Boolean, ByRef temperatureIn As Double, ByRef temperatureOut As Double, temperatureType As WaterwayProperties.theTemperatureIs, flowRate As Double, waterwayLength As Double, rockTemperature As Double, position As point3F)
    End Sub

    ''' <summary>
    ''' Returns True without visiting any waterway.
    ''' </summary>
    Public Function correctVolumeFlowRatesOfAllWaterways() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns True and leaves airwayIndex, flowTotal, waterway and isValid exactly as passed.
    ''' </summary>
    Private Function CheckWaterwayFlow(flowRate As Double, ByRef airwayIndex As Integer, ByRef flowTotal As Double, ByRef waterway As Airway, ByRef isValid As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Takes the list with an index range and inlet/outlet temperatures. Nothing in the list is
    ''' changed.
    ''' </summary>
    Friend Sub DistributeWaterwayFlow(waterways As List(Of Integer), startIndex As Integer, endIndex As Integer, flowRate As Double, temperatureIn As Double, temperatureOut As Double)
    End Sub

    ''' <summary>
    ''' Returns 0 for every x. For example, x = 0 with temperatureIn = 25 still yields 0, not 25.
    ''' </summary>
    Private Function GetTemperatureAtDistance(waterwayLength As Double, temperatureIn As Double, temperatureOut As Double, x As Double) As Double
        Return 0
    End Function

    ''' <summary>
    ''' Leaves the waterways list and the range bounds unchanged.
    ''' </summary>
    Friend Sub SetWaterwayFlows(waterways As List(Of Integer), startIndex As Integer, endIndex As Integer, flowRate As Double, temperature As Double)
    End Sub

    ''' <summary>
    ''' Returns 0. Nothing is added to the visited list, and depth is passed ByVal, so the caller's
    ''' values stay as they were.
    ''' </summary>
    Private Function SumWaterwayFlow(ByRef waterways As Airway(), index As Integer, ByRef visited As List(Of Integer), flowRate As Double, depth As Integer, temperature As Double) As Double
        Return 0
    End Function

    ''' <summary>
    ''' firstIndex, lastIndex and temperature are ByRef outputs that this body never assigns, so
    ''' callers read back their own inputs.
    ''' </summary>
    Friend Sub FindWaterwayTemperatureRange(waterways As List(Of Integer), temperatureType As WaterwayProperties.theTemperatureIs, ByRef firstIndex As Integer, ByRef lastIndex As Integer, ByRef temperature As Double)
    End Sub

    ''' <summary>
    ''' Takes an integer smoothing factor. PreSmoothEventData below takes none.
    ''' </summary>
    Public Sub PostSmoothEventData(smoothingFactor As Integer)
    End Sub

    ''' <summary>
    ''' This overload binds for a WinForms ComboBox, and the next binds for a ToolStripComboBox,
    ''' which is not a ComboBox subclass. Both return True for any index.
    ''' </summary>
    Public Function SetCombo(ByRef cmbItem As ComboBox, index As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Same result as the ComboBox overload. It returns True regardless of index.
    ''' </summary>
    Public Function SetCombo(ByRef cmbItem As ToolStripComboBox, index As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Takes no arguments and has no effect.
    ''' </summary>
    Public Sub PreSmoothEventData()
    End Sub

    ''' <summary>
    ''' This function and the next seven Get*Combo* functions each return Nothing, whatever type or
    ''' number is passed.
    ''' </summary>
    Public Function GetTextMainComboItem(dataType As Integer) As Object
        Return Nothing
    End Function

    Public Function GetColorMainComboItem(colorType As Integer) As Object
        Return Nothing
    End Function

    Public Function GetColorSubComboItem(colorType As Integer) As Object
        Return Nothing
    End Function

    Public Function GetTextSubComboItem(dataType As Integer) As Object
        Return Nothing
    End Function

    Public Function GetTextMainComboItems() As Object()
        Return Nothing
    End Function

    Public Function GetColorMainComboItems() As Object()
        Return Nothing
    End Function

    Public Function GetColorSubComboItems(colorNumber As Integer) As Object()
        Return Nothing
    End Function

    Public Function GetTextSubComboItems(textNumber As Integer) As Object()
        Return Nothing
    End Function

    ''' <summary>
    ''' Has no effect on any shared state. The same is true of InitiateWaterwayBuilder below.
    ''' </summary>
    Public Sub InitiateDuctBuilder()
    End Sub

    ''' <summary>
    ''' Leaves the selection array and its airways unchanged.
    ''' </summary>
    Public Sub OrderAirwaysToTheSameDirection(selection As Integer())
    End Sub

    Public Sub InitiateWaterwayBuilder()
    End Sub

    ''' <summary>
    ''' Returns True on every call, whatever the process bitness.
    ''' </summary>
    Public Function Run32BitOnly() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' The optional ByRef controls default to Nothing. The body leaves displayLabel, myListBox and
    ''' myCheckBox untouched.
    ''' </summary>
    Public Sub StaticRun(ByRef displayLabel As Label, Optional ByRef myListBox As ListBox = Nothing, Optional ByRef myCheckBox As CheckBox = Nothing)
    End Sub

    ''' <summary>
    ''' Returning Nothing from a function typed MsgBoxResult yields 0, which matches none of the
    ''' named members (Ok is 1). A caller testing for Ok, Yes or Cancel therefore gets False every
    ''' time.
    ''' </summary>
    Public Function Messages(message As String, Optional msgboxStyling As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional title As String = "") As MsgBoxResult
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes a single airway index, and no selection array is passed.
    ''' </summary>
    Public Sub GraphDynamics(editSelection As Integer)
    End Sub

    ''' <summary>
    ''' Because typeOptimise is a Structure, Return Nothing gives a default value: every Double 0.0,
    ''' every Boolean False, both report strings Nothing, and detail zero-filled with optimString
    ''' Nothing.
    ''' </summary>
    Public Function GetOptimised(selectedAirways As Integer(), AllowSmaller As Boolean) As typeOptimise
        Return Nothing
    End Function

#Region "Airway Builders"
    ''' <summary>
    ''' Creates a ramp as a list of line segments.
    ''' </summary>
    Public Function CreateRamp(startPoint As vectordbl3, startDirection As Single, gradientSlope As Single, curveRadius As Single, curveRadius2 As Single, radiusSteps As Integer, straightLength As Single, straightLength2 As Single, Height As Single, clockwise As Boolean) As Collections.Generic.List(Of lineSegmentDbl3)
        ' Returns Nothing, not a List, for any start point, curve, gradient or length arguments.
        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Returns True whether showForm is True or False.
    ''' </summary>
    Public Function GlobalOptimiser(showForm As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Point is a structure, so Nothing becomes the point (0,0), which equals Point.Empty.
    ''' </summary>
    Public Function RecommendFan(index As Integer, targetPressure As Double, targetFlow As Double) As Point
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns True for any values array and any value.
    ''' </summary>
    Private Function ArrayContains(values As Integer(), value As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns Nothing whatever Sequential is set to.
    ''' </summary>
    Public Function FindConnectedSequence(startIndex As Integer, airwayArray As Integer(), Optional Sequential As Boolean = False) As Integer()
        Return Nothing
    End Function

    Public Sub findAnyAirway(Optional findAll As Boolean = False)
    End Sub

    ''' <summary>
    ''' A four-argument call whose last argument is Boolean binds to the next overload, which has no
    ''' Y offset. This one needs three Singles before originalSelect.
    ''' </summary>
    Public Function CopyBranch(selectArray As Integer(), Optional offsetX As Single = 0.0F, Optional offsetY As Single = 0.0F, Optional offsetZ As Single = 0.0F, Optional originalSelect As Boolean = False) As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' Offsets are X and Z only. Both overloads return Nothing.
    ''' </summary>
    Public Function CopyBranch(selectArray As Integer(), offsetX As Single, offsetZ As Single, originalSelect As Boolean) As Integer()
        Return Nothing
    End Function

    Public Sub VentDuctBuilder(size As Single, frictionFactor As Single, frictionType As Short, ductType As Short, airType As Integer, leakage_Rper100m As Single, leakageType As Short, pathInterval As Single, offset As point3F)
    End Sub

    ''' <summary>
    ''' clearDuct defaults to True. Nothing at index is changed.
    ''' </summary>
    Public Sub ClearAirwayItems(index As Integer, Optional clearDuct As Boolean = True)
    End Sub

    ''' <summary>
    ''' pauseMe defaults to True. Returns Nothing.
    ''' </summary>
    Public Function GetFormBitmap(ByRef f As Form, Optional pauseMe As Boolean = True) As Bitmap
        Return Nothing
    End Function

    ''' <summary>
    ''' Overloaded on EditControl and Form. scale defaults to 1.0 in both, and both return Nothing.
    ''' </summary>
    Public Function ShowFormImage(ByRef formSheet As EditControl, name As String, Optional scale As Single = 1.0F) As Image
        Return Nothing
    End Function

    Public Function ShowFormImage(ByRef formSheet As Form, name As String, Optional scale As Single = 1.0F) As Image
        Return Nothing
    End Function

    ''' <summary>
    ''' image is ByRef, yet this body neither replaces nor draws on it.
    ''' </summary>
    Private Sub DrawImageTitle(ByRef image As Image, area As Rectangle, title As String, Optional scale As Single = 1.0F)
    End Sub

    ''' <summary>
    ''' Returns True without reading dGrid.
    ''' </summary>
    Public Function SaveDataGrid(ByRef dGrid As DataGridView) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' This function and the two image getters after it each return Nothing.
    ''' </summary>
    Public Function GetFormImageDX(formBack As frmRenderPage) As Image
        Return Nothing
    End Function

    Public Function GetFormImage(ByRef formSheet As Form) As Image
        Return Nothing
    End Function

    Public Function GetFormImageJPG(ByRef formBack As frmRenderPage) As Image
        Return Nothing
    End Function

    ''' <summary>
    ''' One overload takes a single index, the other an array, and neither alters the network.
    ''' </summary>
    Public Sub clearBranch(index As Integer)
    End Sub

    Public Sub clearBranch(selectarray As Integer())
    End Sub

    ''' <summary>
    ''' Endpoints are SharpDX.Vector3 values, and makeLike names an airway index. No branch is
    ''' added.
    ''' </summary>
    Public Sub AddNewBranch(makeLike As Integer, p0 As SharpDX.Vector3, p1 As SharpDX.Vector3, Optional defaultAirway As Boolean = False)
    End Sub

    ''' <summary>
    ''' Returns 0 for any index.
    ''' </summary>
    Public Function setDefaults(index As Integer) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' stageBits uses -1 when omitted. The ByRef airway is not reassigned, and the function returns
    ''' Nothing.
    ''' </summary>
    Public Function SetDefaultAirway(ByRef airway As Airway, Optional stageBits As Integer = -1) As Airway
        Return Nothing
    End Function

    Public Sub PasteDataGridData(ByRef activeGrid As DataGridView)
    End Sub

    Public Sub SetCopied(Index As Integer)
    End Sub

    Public Sub SetActualLengths()
    End Sub

    Public Sub updateResistances()
    End Sub

    Public Sub SplitBranch(position As SharpDX.Vector3)
    End Sub

    Public Sub insertBranch(index As Integer, position As SharpDX.Vector3())
    End Sub

    Public Sub insertBranch(index As Integer, position As SharpDX.Vector3)
    End Sub

    ''' <summary>
    ''' Returns 0 for any index.
    ''' </summary>
    Public Function insertBranchIntersections(index As Integer) As Integer
        Return 0
    End Function

    Public Sub SetDataGridClipboard(ByRef datagrid As DataGridView)
    End Sub

    ''' <summary>
    ''' Returns Nothing, whatever getColumnHeaders and getAll are set to.
    ''' </summary>
    Public Function GetDataGridClipboard(ByRef DataGrid As DataGridView, getColumnHeaders As Boolean, Optional getAll As Boolean = False) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' In the array overload, setting defaults to True. The single-index overload below requires
    ''' it.
    ''' </summary>
    Public Sub SelectionUserHighlight(selectedAirways As Integer(), Optional setting As Boolean = True)
    End Sub

    Public Sub SelectionUserHighlight(selectedAirway As Integer, setting As Boolean)
    End Sub

    Public Sub SelectionUserInvert()
    End Sub

    ''' <summary>
    ''' A call with no arguments binds to the next overload, which has optional flags. Both return
    ''' True.
    ''' </summary>
    Public Function SelectionUserClear(selection As Integer()) As Boolean
        Return True
    End Function

    Public Function SelectionUserClear(Optional ductOnly As Boolean = False, Optional updateEditBox As Boolean = True) As Boolean
        Return True
    End Function

    Public Function SelectionFlashingClear() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Follows the same pattern as SelectionUserHighlight: setting is optional only in the array
    ''' overload.
    ''' </summary>
    Public Sub SelectionHover(selectedAirways As Integer(), Optional setting As Boolean = True)
    End Sub

    Public Sub SelectionHover(selectedAirway As Integer, setting As Boolean)
    End Sub

    ''' <summary>
    ''' Returns True, just as SelectionFlashingClear above does.
    ''' </summary>
    Public Function SelectionHoverClear() As Boolean
        Return True
    End Function

    Public Sub MoveToPoint(ZoomPoint As SharpDX.Vector3)
    End Sub

    ''' <summary>
    ''' If omitted, ZoomDistance is -1.0 and steps is 10.
    ''' </summary>
    Public Sub ZoomToPoint(ZoomPoint As SharpDX.Vector3, Optional ZoomDistance As Single = -1.0F, Optional steps As Integer = 10)
    End Sub

    Public Sub ZoomToPoint(index As Integer)
    End Sub

    ''' <summary>
    ''' Overloaded with and without a form number, and neither overload has an effect.
    ''' </summary>
    Public Sub RecalculateGrid()
    End Sub

    Public Sub RecalculateGrid(formNumber As Integer)
    End Sub

    Public Sub ResetUnique()
    End Sub

    ''' <summary>
    ''' Returns Nothing for any index.
    ''' </summary>
    Public Function returnSelectionArray(index As Integer) As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' The result type is a pair of index arrays, but this returns Nothing, so there is no Item1 or
    ''' Item2 to read.
    ''' </summary>
    Public Function findAttachedNodes(index As Integer, start As Boolean, Optional nodeSelected As Boolean = True, Optional selectDucts As Boolean = True) As Tuple(Of Integer(), Integer())
        Return Nothing
    End Function

    ''' <summary>
    ''' From here through findTwoLooseEnds, each find* function returns Nothing for any index array.
    ''' </summary>
    Public Function findConnectedSegmentsQuick(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findConnectedAll(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findConnectedSegmentsQuickSize(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSamePrimaryLayers(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameSecondaryLayers(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findDataBox(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameSizes(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameResistance(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameName(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameFriction(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function FindSamePQ(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameStage(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameContaminant(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findExcluded(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findConnectedMesh(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameGroup(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findTwoLooseEnds() As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' This and the five axis subs that follow take no arguments and leave all coordinates
    ''' unchanged.
    ''' </summary>
    Public Sub ScaleCoordinates()
    End Sub

    Public Sub ScaleAirwaySize()
    End Sub

    Public Sub SwapAxis()
    End Sub

    Public Sub ReverseYAxis()
    End Sub

    Public Sub ReverseXAxis()
    End Sub

    Public Sub MirrorXAxis()
    End Sub

    Public Sub MirrorYAxis()
    End Sub

    ''' <summary>
    ''' Returns Nothing for any segment and distance.
    ''' </summary>
    Private Function ExtendSegment(segment As linesegment3d, distance As Single) As linesegment3d
        Return Nothing
    End Function

    ''' <summary>
    ''' passNumber defaults to 1 here, while BindNodeEnds defaults it to -1. Returns 0.
    ''' </summary>
    Public Function BindJunctions(bindDistance As Single, action As Integer, Optional passNumber As Integer = 1) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' bindCount is ByRef but is never incremented, so callers read back their own value.
    ''' </summary>
    Private Sub BindNodeToJunction(airwayIndex As Integer, nodeIndex As Integer, bindDistance As Single, candidates As Integer(), position As SharpDX.Vector3, ByRef bindCount As Integer)
    End Sub

    ''' <summary>
    ''' The three SelectionFilter* members return 0, Nothing and 0.
    ''' </summary>
    Public Function SelectionFilterCount() As Integer
        Return 0
    End Function

    Public Function SelectionFilterArray() As Integer()
        Return Nothing
    End Function

    Public Function SelectionFilterArrayNumber() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Both BindIntersections variants return 0 for any distance and action.
    ''' </summary>
    Public Function BindIntersections(bindDistance As Single, action As Integer) As Integer
        Return 0
    End Function

    Public Function BindIntersectionsOLD(bindDistance As Single, action As Integer) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Returns 0, a count that covers no removals.
    ''' </summary>
    Public Function RemoveExactDuplicatesAndZeroLength() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' From here through getAllUnitTypes(metric), each list function returns Nothing for any flag.
    ''' </summary>
    Public Function getFanVariants(fanName As String, includeJetFans As Boolean) As Object()
        Return Nothing
    End Function

    Public Function getFanListMain(includeJetFans As Boolean) As Object()
        Return Nothing
    End Function

    Public Function getFanListAll() As Object()
        Return Nothing
    End Function

    Public Function getJetFanList() As Object()
        Return Nothing
    End Function

    Public Function getFanBothList() As Object()
        Return Nothing
    End Function

    Public Function getRegulatorPresets() As Object()
        Return Nothing
    End Function

    Public Function getTunnelList() As Object()
        Return Nothing
    End Function

    Public Function GetAirTypeList(getAll As Boolean) As Object()
        Return Nothing
    End Function

    Public Function GetPlayerList(getAll As Boolean) As Object()
        Return Nothing
    End Function

    Public Function GetRefLayers() As Object()
        Return Nothing
    End Function

    Public Function GetSlayerList(getAll As Boolean) As Object()
        Return Nothing
    End Function

    Public Function getGasList() As Object()
        Return Nothing
    End Function

    Public Function getWetList() As Object()
        Return Nothing
    End Function

    Public Function getLeakList() As Object()
        Return Nothing
    End Function

    Public Function getDuctHeatTransferList() As Object()
        Return Nothing
    End Function

    Public Function getResList() As Object()
        Return Nothing
    End Function

    Public Function getKList(includeAuto As Boolean) As Object()
        Return Nothing
    End Function

    Public Function getProfileList() As Object()
        Return Nothing
    End Function

    Public Function getShockList() As Object()
        Return Nothing
    End Function

    Public Function getRockkListOnly() As Object()
        Return Nothing
    End Function

    Public Function getShockListOnly() As Object()
        Return Nothing
    End Function

    Public Function getShockListX() As Object()
        Return Nothing
    End Function

    Public Function getAllUnitNames() As Object()
        Return Nothing
    End Function

    ''' <summary>
    ''' Overloaded with and without a metric flag, and both return Nothing.
    ''' </summary>
    Public Function getAllUnitTypes() As Object()
        Return Nothing
    End Function

    Public Function getAllUnitTypes(metric As Boolean) As Object()
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing, not the array it was given.
    ''' </summary>
    Public Function ValidateSensorArray(sensorArray As TypeVentsimSensor()) As TypeVentsimSensor()
        Return Nothing
    End Function

    ''' <summary>
    ''' The single-item overload is typed Object and the parameterless one Object(). Both return
    ''' Nothing.
    ''' </summary>
    Public Function GetSensorCatAll(item As Integer) As Object
        Return Nothing
    End Function

    ''' <summary>
    ''' Has no effect for any combination of duplicate flags, angle or distance.
    ''' </summary>
    Public Sub FilterAll(actionBind As Integer, actionDup As Integer, chkDupExact As Boolean, chkDupSimilar As Boolean, chkDupRev As Boolean, dupAngle As Single, dupDist As Single)
    End Sub

    Public Function GetSensorCatAll() As Object()
        Return Nothing
    End Function

    Public Function GetFirePresets() As Object()
        Return Nothing
    End Function

    Public Function GetLogList() As Object()
        Return Nothing
    End Function

    Public Function getCombustableList() As Object()
        Return Nothing
    End Function

    Public Function getHeatList() As Object()
        Return Nothing
    End Function

    Public Function getSensorList() As Object()
        Return Nothing
    End Function

    ''' <summary>
    ''' collection is ByRef and left unchanged. Returns Nothing.
    ''' </summary>
    Public Function SimplifyPoints(ByRef collection As lineSegmentDbl3()) As lineSegmentDbl3()
        Return Nothing
    End Function

    Public Function FilterStageConflicts(selection As Integer()) As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 0 for any angle, length or check flags.
    ''' </summary>
    Public Function Simplify(MinAngle As Single, MinLength As Single, CheckR As Boolean, CheckK As Boolean, CheckS As Boolean, ChkCombine As Boolean) As Integer
        Return 0
    End Function

    Public Function FindDuplicatesAdjacent(MinAngle As Single, MinDist As Single, action As Integer) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Returns Nothing, not an empty list of point lists.
    ''' </summary>
    Public Function GetDuplicates(selection As Integer(), looped As Boolean) As List(Of List(Of Point))
        Return Nothing
    End Function

    ''' <summary>
    ''' This and the following binding, drape and register functions each return 0.
    ''' </summary>
    Public Function FindDuplicates(ExactDupes As Boolean, loopedAsWell As Boolean, action As Integer) As Integer
        Return 0
    End Function

    Public Function BindNodeEnds(bindDistance As Single, action As Integer, Optional junctions As Boolean = False, Optional passNumber As Integer = -1) As Integer
        Return 0
    End Function

    Public Function DrapeToReference(Flag2D As Boolean, Flag3D As Boolean, Optional VRT As Boolean = False) As Integer
        Return 0
    End Function

    Public Function RegisterToReferenceSlow(Flag2D As Boolean, Flag3D As Boolean, Optional VRT As Boolean = False) As Integer
        Return 0
    End Function

    Public Function BindNodesJunctions(bindDistance As Single, action As Integer) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' This and the find functions below it, through findConnectedVent, each return Nothing.
    ''' </summary>
    Public Function findSingleLooseEnd() As Integer()
        Return Nothing
    End Function

    Public Function findSameShock(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameFan(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameAirType(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findSameHeat(index As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function FindSame(sameType As Integer, editSelection As Integer()) As Integer()
        Return Nothing
    End Function

    Public Function findConnectedRefSegments(index As Integer, ByRef linkMap As Point(), ByRef nodeMap As NodeLinkMap()) As Integer()
        Return Nothing
    End Function

    Public Function findConnectedSegments(index As Integer) As Integer()
        Return Nothing
    End Function

    Public Function findConnectedVent(selection As Integer()) As Point()
        Return Nothing
    End Function

    ''' <summary>
    ''' Clip defaults to False. The inside and outside fence searches both return Nothing.
    ''' </summary>
    Public Function findFencedAirwaysInside(windowShape As WindowBox, allInside As Boolean, Optional Clip As Boolean = False) As Integer()
        Return Nothing
    End Function

    Public Function findFencedAirwaysOutside(windowShape As WindowBox, allOutside As Boolean) As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' countDeleted is ByVal, so no count can flow back to the caller. Returns True.
    ''' </summary>
    Public Function DeleteSelectedAirways(countDeleted As Integer, stageWarning As Boolean, ductOnly As Boolean) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns True. countDeleted is ByVal here as well.
    ''' </summary>
    Public Function DeleteUnSelectedAirways(countDeleted As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' This and the next three reference functions each return True.
    ''' </summary>
    Public Function DeleteFencedReferencesOutside(windowshape As WindowBox) As Boolean
        Return True
    End Function

    Public Function DeleteFencedReferencesInside(windowshape As WindowBox) As Boolean
        Return True
    End Function

    Public Function DeleteReferences(selectedReference As ReferenceIndex(), selectedReferenceText As Integer(), Optional reportMessage As Boolean = True) As Boolean
        Return True
    End Function

    Public Function ConvertReferencesIntoAirways(windowshape As WindowBox) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' searchEllipse and tempPointCloud are ByRef but left unchanged. Returns True.
    ''' </summary>
    Public Function findNextPoint(pointIndex As Integer, pointPosition As SharpDX.Vector3, ByRef tempPointCloud As SharpDX.Vector3(), ByRef searchEllipse As Single) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns 0 for any three points, collinear or not.
    ''' </summary>
    Private Function CrossProduct(pointA As PointF, pointB As PointF, pointC As PointF) As Single
        Return 0
    End Function

    ''' <summary>
    ''' Returns True for any two segments, including parallel or disjoint ones.
    ''' </summary>
    Private Function LinesIntersect(lineStartA As PointF, lineEndA As PointF, lineStartB As PointF, lineEndB As PointF) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' This and the fence, node and level functions after it return Nothing. ResetAllDisplayLevels
    ''' has no effect.
    ''' </summary>
    Public Function findFencedDXF(windowShape As WindowBox, allInside As Boolean, Optional clip As Boolean = False, Optional hideOutOfFence As Boolean = False) As ReferenceIndex()
        Return Nothing
    End Function

    Public Sub ResetAllDisplayLevels(formNumber As Integer)
    End Sub

    Public Function findFencedDXFLines(windowShape As WindowBox, allInside As Boolean) As ReferenceIndex()
        Return Nothing
    End Function

    Public Function findFencedAirways(windowShape As WindowBox) As PointF()
        Return Nothing
    End Function

    Public Function findFencedNodes(windowShape As WindowBox, allInside As Boolean) As PointF()
        Return Nothing
    End Function

    Public Function setCustomLevels(formNumber As Integer, Optional doNotReturnLevels As Boolean = False) As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' All six Lone* checks return True for any index.
    ''' </summary>
    Public Function LoneEntry(index As Integer) As Boolean
        Return True
    End Function

    Public Function LoneExit(index As Integer) As Boolean
        Return True
    End Function

    Public Function LoneEntryQuick(index As Integer) As Boolean
        Return True
    End Function

    Public Function LoneExitQuick(index As Integer) As Boolean
        Return True
    End Function

    Public Function LoneEntryQuickWaterway(index As Integer) As Boolean
        Return True
    End Function

    Public Function LoneExitQuickWaterway(index As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns Nothing for any formNumber.
    ''' </summary>
    Public Function setLevelSelection(formNumber As Integer) As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' All three VisibilityManagerAirways overloads return True.
    ''' </summary>
    Public Function VisibilityManagerAirways() As Boolean
        Return True
    End Function

    Public Function VisibilityManagerAirways(i As Integer, formNumber As Integer) As Boolean
        Return True
    End Function

    Public Function VisibilityManagerAirways(formNumber As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Overloaded on an index array and a single index. defaultsCopy is ByRef, and no airway is
    ''' changed.
    ''' </summary>
    Public Sub SetAttributes(ByRef defaultsCopy As copyBy, index As Integer())
    End Sub

    Public Sub SetAttributes(ByRef defaultsCopy As copyBy, index As Integer)
    End Sub

    ''' <summary>
    ''' size defaults to msgBoxSize.Small, which is 0. Returns Nothing.
    ''' </summary>
    Public Function MsgBoxTemporary(Message As String, Title As String, TimeSec As Single, Optional HideBox As Boolean = False, Optional size As msgBoxSize = msgBoxSize.Small) As dlgTempMessage
        Return Nothing
    End Function

    ''' <summary>
    ''' Leaves both airways as they were.
    ''' </summary>
    Public Sub MergeAirways(airway0 As Integer, airway1 As Integer)
    End Sub

    ''' <summary>
    ''' Every optional label and link parameter defaults to an empty string literal.
    ''' </summary>
    Public Function MsgBoxCustom(Message As String, Optional Title As String = "", Optional buttonMidName As String = "", Optional buttonLeftName As String = "", Optional buttonRightName As String = "", Optional hyper As String = "", Optional hyper2 As String = "", Optional buttonFarLeft As String = "") As dlgCustomMsgBox.Responses
        Return Nothing
    End Function

    ''' <summary>
    ''' The five-argument overload returns TypeComboPair, and the three-argument one returns String.
    ''' Each returns Nothing.
    ''' </summary>
    Public Function InputBoxCustom(Message As String, Title As String, defaultValue As String, Check1 As String, Check2 As String) As TypeComboPair
        Return Nothing
    End Function

    Public Function InputBoxCustom(Message As String, Title As String, defaultValue As String) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing.
    ''' </summary>
    Public Function GetAttributes() As String
        Return Nothing
    End Function

    ''' <summary>
    ''' airwaySize is ByRef and unchanged. Returns Nothing.
    ''' </summary>
    Public Function ToStringV(ByRef airwaySize As AirwaySize) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns True for any form number.
    ''' </summary>
    Public Function ReleaseSelectedLevels(formNumber As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Friend, so it is callable within the assembly only.
    ''' </summary>
    Friend Sub ResetInternalState()
    End Sub

    ''' <summary>
    ''' A generic box with one public field. Because it is a class, every reference to a holder sees
    ''' the same Value.
    ''' </summary>
    Public Class MutableHolder(Of T)
        Public Value As T

        Public Sub New(initialValue As T)
        End Sub
    End Class

    ''' <summary>
    ''' A Private reference type holding two indices, visible only inside clsManagerAction.
    ''' </summary>
    Private Class AirwayIndexPair
        Public FirstIndex As Integer
        Public SecondIndex As Integer
    End Class

    ''' <summary>
    ''' Carries progress data for UpdateFilterProgress. Its three public fields are 0 or Nothing
    ''' until set.
    ''' </summary>
    Public Class FilterProgressEventArgs
        Inherits EventArgs

        Public Stage As String
        Public PassNumber As Integer
        Public Progress As Integer
    End Class

    ''' <summary>
    ''' Small is 0, which is also this enum's default value, so an uninitialized msgBoxSize reads as
    ''' Small.
    ''' </summary>
    Public Enum msgBoxSize
        Small = 0
        Medium = 1
        Large = 2
    End Enum
End Class
