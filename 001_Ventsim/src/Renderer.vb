' Defines a renderer class that holds view and animation state as plain fields, a flags enum for
' rendering options, a value structure for positioned 3D text, and a nested helper wrapping a
' native key-state import. The routines are keyed by a window or form number, and some also by an
' element index or index array. Overloads with the same name differ by arity or parameter type, so
' the arguments' types choose which one runs. The value-returning routines hand back Nothing,
' which callers receive as null for reference types or as the zero value for structures.
Imports QualaTro
Imports CyreVan
Imports System.Windows.Forms
Imports PatchSharpDX
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports SharpDX
Imports ChasmData
Imports PatchSharpDX.SharpDXConverter
Imports PatchCommon.Comon
Imports System.Collections.Generic
Imports ceometric
Imports Ventsim.SpatialObjectsData
Imports System.Drawing.Drawing2D
Imports VentsimObjects
''' <summary>
''' Fields declared with Public are read and written directly by any holder of a Renderer instance,
''' with no property or lock around them, so a change to their meaning has to be checked wherever
''' they are touched.
''' </summary>
Public Class Renderer

    Public sdumpStore As Bitmap
    Dim ToolBoxError As Boolean = False

    ''' <summary>
    ''' Groups a user32 key-state import with a mouse-down test; both members are Shared, so they
    ''' are called on the type without creating an instance.
    ''' </summary>
    Public Class testmouseclass
        ''' <summary>
        ''' ExactSpelling True makes the runtime bind only to the export named exactly
        ''' GetAsyncKeyState, with no A or W suffix probing; CharSet has no effect here because no
        ''' string crosses the call.
        ''' </summary>
        <DllImport("user32.dll", EntryPoint:="GetAsyncKeyState", ExactSpelling:=True, CharSet:=CharSet.Auto)>
        Public Shared Function GetAsyncKeyState(ByVal vkey As IntPtr) As IntPtr
        End Function

        ''' <summary>
        ''' Returns True on every call without consulting GetAsyncKeyState, so any caller branching
        ''' on it always takes the mouse-down path.
        ''' </summary>
        Public Shared Function MouseIsDown() As Boolean
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Each member is a distinct bit, so options combine with Or and are tested with And; for
    ''' example Centered Or Filtered gives 5, and 5 And TwoSided gives 0.
    ''' </summary>
    <Flags()> Enum RenderFlags
        Centered = 1
        TwoSided = 2
        Filtered = 4
    End Enum

    ''' <summary>
    ''' A value type: assigning it or reading it from a list yields a copy, so changing a copy's
    ''' fields leaves the stored item unchanged.
    ''' </summary>
    Public Structure TextBox3D
        Dim location As System.Drawing.Point
        Dim message As String
        Dim colour As Integer
    End Structure

    Public pleaseUpdateMe As Boolean
    Public renderQueueFlag As TypeRenderQueue
    Public flight As flightVelocityType
    Public updateRenderInProgress As Boolean
    Public updateWindowInProgress As Boolean
#Region "Transient Extents"
#End Region
    Public elapsedFrameTime As Double
    Public updateMainBuffer As typeDisplayUpdate

    Public updateShapes As Boolean
    Public iconFrameStep As Double
    Public iconFrameNumber As Single
    Public levelSelectInProgress As Boolean
    Public hiLightActive As Boolean
    Public animateProgress As Integer

    Private renderValue1 As Single
    Private renderValue2 As Single
    Private renderValue3 As Single
    Private renderValue4 As Single
    Private renderValue5 As Single

    ''' <summary>
    ''' The initializer runs when the Renderer is constructed, so this starts at the creation time
    ''' rather than at the first sensor update.
    ''' </summary>
    Private sensorUpdateLast As DateTime = Date.Now
    Public textDataCollect As List(Of TypeComboPair)
    ''' <summary>
    ''' Because TextBox3D is a structure, the list indexer returns a copy; to change a stored entry,
    ''' read it into a variable, edit it, and assign it back at the same index.
    ''' </summary>
    Public messageList3D As List(Of TextBox3D)
    Private updateSensorTest As Boolean = False
    Private sensorTextDataCollect As List(Of TypeComboPair)
    Private updateAutoSimLastStatus As Boolean
    Private updateSensorLastStatus As Boolean

    Public fastDrawRequired As Boolean

    Public autoSimLastStatus As Boolean
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is allocated, and indexing it
    ''' before then raises a NullReferenceException.
    ''' </summary>
    Public animateFlagLastStatus() As Boolean

    Public switch As Boolean

    Public Sub RenderToImage(ByVal window As Integer)
    End Sub

    Public Sub CreateBullet(ByVal target As Vector3, ByVal direction As Vector3, ByVal position As Vector3, ByVal index As Integer)
  
    End Sub

    Public Sub CreateExplosion(ByVal index As Integer)

    End Sub

    Public Sub StartFlight()

    End Sub

    Public Sub PlayFlightPath()
    End Sub

    Public Sub animateExplosion(ByVal timerChange As Double, Optional ByVal shootBullet As Boolean = False)

    End Sub

    Public Sub ResetSolidsAirways(ByVal index As Integer)
    End Sub

    ''' <summary>
    ''' Nothing converted to System.Drawing.Point is the empty point, so this yields (0, 0).
    ''' </summary>
    Private Function getMouseLocation() As System.Drawing.Point
        Return Nothing
    End Function

    Private Sub updatesensors()
  
    End Sub


#Region "Gaming"

    Public Sub IconMapImagesToModel()

    End Sub


    Public Sub CreateBackground(ByVal width As Integer, ByVal height As Integer)

    End Sub


    Public Function GetWindow(ByVal formNumber As Integer) As Scene
        Return Nothing
    End Function

    Public Sub SetCamera(ByVal formNumber As Integer)

    End Sub


#End Region

#Region "Text"


    Public Sub animationUpdate()
    End Sub

#Region "Sensor Text"


    Public Sub TextCollect(ByVal index As Integer, ByVal formNumber As Integer)
    End Sub
    Public Sub UpdateSensorTextOnly()

    End Sub


#End Region

    Public Sub TextCollect()
    End Sub



#Region "Draw Text Functions"

    ''' <summary>
    ''' The ByRef textString lets the routine replace the caller's variable. An omitted offset
    ''' arrives as the empty Point (0, 0), and an omitted floatText arrives as Nothing.
    ''' </summary>
    Public Function CreateTextBoxes(ByVal formNumber As Integer, ByRef textString As String, Location3D As Vector3, ByVal index As Integer, ByVal type As TextBoxType, Optional ByVal offset As System.Drawing.Point = Nothing, Optional ByVal floatText As TypeTextItem = Nothing) As TypeTextBox3D
        Return Nothing
    End Function


    Public Sub DrawTextBoxes(ByVal formNumber As Integer)

    End Sub

    Public Sub GameText(ByVal formnumber As Integer)

    End Sub

    Private Sub UpdateModelColors()

    End Sub

    Public Sub DrawDXFText(ByVal formNumber As Integer)
    End Sub

#End Region

#End Region

    Public Sub DrawText(ByVal formNumber As Integer)
    End Sub



    Public Sub RenderPrinterVectors(ByVal drawingSurface As System.Drawing.Graphics, ByVal eventObject As System.Drawing.Printing.PrintPageEventArgs, ByVal drawBorder As Boolean)


    End Sub


    Public Sub RenderPrinterImage(ByVal eg As System.Drawing.Graphics, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal drawBorder As Boolean)


    End Sub


#Region "2D Extents Calculations"


    Private Sub Print2dVectorExtents(ByVal a As Integer)

    End Sub
    Private Sub DrawDxfVectors(ByVal a As Integer)
    End Sub
    Private Sub DrawTextVectors(ByVal a As Integer)
    End Sub
    Private Sub DrawObjectVectors(ByVal a As Integer, ByVal b As linesegment3d, Optional ByVal c As Drawing.Point = Nothing)
    End Sub
    Private Sub DrawAirwayVectors(ByVal a As Integer)
    End Sub

    Private Sub DrawMonitorsVectors(ByVal a As Integer)
    End Sub
    Private Sub DrawCompoundObjectsVector(ByVal a As Integer)
    End Sub
    Private Sub DrawMeasurescaleVectors(ByVal a As Integer)


    End Sub
    Private Sub DrawTrackBedVectors(ByVal a As Integer)


    End Sub
    Private Sub DrawLineWorkVectors(ByVal a As Integer)


    End Sub

    Private Sub DrawZonesVectors(ByVal a As Integer)


    End Sub
   
    Private Sub DrawICONSVectors(ByVal a As Integer)

    End Sub
    Private Sub DrawsolidsVectors(ByVal a As Integer)

    End Sub
   
#End Region


    ''' <summary>
    ''' A call with only a window number, or with a window number and a Boolean, binds to this
    ''' overload; the longer overload below needs the surfaces, swap chain, handle and size.
    ''' </summary>
    Public Sub RenderWindow(ByVal windowNumber As Integer, _
                      Optional ByVal HideText As Boolean = False)
    End Sub




    ''' <summary>
    ''' The surfaces, swap chain and handle are ByRef, so the routine may replace the caller's
    ''' variables; passing a property or an expression instead passes a temporary copy, and any
    ''' replacement is lost.
    ''' </summary>
    Public Sub RenderWindow(ByVal windowNumber As Integer, _
                      ByRef backbuffer As Direct3D9.Surface, ByRef zbuffer As Direct3D9.Surface, _
                      ByRef fSwapchain As DSwapChain, ByRef handle As IntPtr, ByVal width As Integer, ByVal height As Integer, _
                      Optional ByVal showBackground As Boolean = True, _
                      Optional ByVal hideText As Boolean = False)


    End Sub


    Private Function DrawTempGraphicsContext() As GraphicsContext

        Return Nothing
    End Function
    Public Sub RenderModel(Optional hide2DText As Boolean = False, _
                          Optional hide3DText As Boolean = False, _
                          Optional ByVal printingFlag As Boolean = False, _
                          Optional ByVal WindowsNumber As Integer = -1)


    End Sub
   

#Region "Render Directives"

    Public Sub AnimationPause(Optional ByVal UpdateScreen As Boolean = True)
    End Sub
    Public Sub AnimationUnpause(Optional ByVal UpdateScreen As Boolean = True)
    End Sub
  
#End Region




    Public Sub CreateWindowBox(ByVal fromPoint As Drawing.Point, ByVal toPoint As Drawing.Point)

    End Sub
    Public Sub createCursor3D(ByVal cursorPoint As Vector3)

    End Sub


    ''' <summary>
    ''' The three CreateGrid overloads differ by arity: CreateGrid() takes nothing, CreateGrid(2)
    ''' binds to the form-number version, and CreateGrid(1.5F, 2) binds to the centre-z version.
    ''' </summary>
    Public Sub CreateGrid()
    End Sub
    Public Sub CreateGrid(ByVal formNumber As Integer)
    End Sub

    Public Sub CreateGrid(ByVal centerz As Single, ByVal formNumber As Integer)
    End Sub
    Public Sub createGridSectionView(ByVal centerz As Single, ByVal formnumber As Integer)

    End Sub

    ''' <summary>
    ''' FitAll(True) binds here, since converting Boolean to Integer is narrowing, while FitAll(1)
    ''' binds to the overload taking a form number.
    ''' </summary>
    Public Sub FitAll(Optional ByVal updateScreen As Boolean = True)


    End Sub

    Public Sub FitAll(ByVal formNumber As Integer, Optional ByVal updateScreen As Boolean = True)
    End Sub

    Public Function GetDxfTrueBoundingBox() As vectordbl3()
        Return Nothing
    End Function

    Public Function GetDxfBoundingBox() As Vector3()
        Return Nothing
    End Function

    Public Sub ShowAllLevels(ByVal formNumber As Integer)


    End Sub
    Public Sub Fly(ByVal timerChange As Double)


    End Sub

    ''' <summary>
    ''' Overload selection depends on the argument types: (Vector3, Integer) binds here, (Integer,
    ''' Integer) binds to the version returning a line segment, and (Integer, Boolean) binds to the
    ''' Sub.
    ''' </summary>
    Public Function RealtoScreen(ByVal vPointXYZ As Vector3, ByVal formNumber As Integer) As Vector3
        Return Nothing
    End Function
    Public Function GetViewPoint(ByVal formNumber As Integer) As Viewport
        Return Nothing
    End Function

    Public Sub RealtoScreen(ByVal formNumber As Integer, Optional ByVal forceAllUpdate As Boolean = False)


    End Sub


    Public Function RealtoScreen(ByVal index As Integer, ByVal formNumber As Integer) As linesegment3d
        Return Nothing
    End Function

    Public Function ScreentoReal(ByVal mousePoint As System.Drawing.Point, ByVal formnumber As Integer, ByVal fWin As CyreVan.Scene, ByVal zPlane As Single) As Vector3
        Return Nothing
    End Function
    Public Function ScreentoReal(ByVal mousePoint As System.Drawing.Point, ByVal formNumber As Integer, ByVal fWin As Scene) As Vector3
        Return Nothing
    End Function
    ''' <summary>
    ''' All four parameters are ByRef, so the callee may overwrite the caller's point, form number,
    ''' scene and pointer variables.
    ''' </summary>
    Public Function ScreentoReal(ByRef mousePoint As Drawing.Point, ByRef formNumber As Integer, ByRef fWin As Scene, ByRef Pointer As Vector3) As Vector3
        Return Nothing
    End Function

    ''' <summary>
    ''' edgeP1 has no modifier, so it is ByVal and the caller's value is never changed, unlike the
    ''' ByRef parameters around it.
    ''' </summary>
    Public Function ScreentoReal(ByRef mousePoint As Drawing.Point, ByRef edgeP0 As Vector3, edgeP1 As Vector3, ByRef formNumber As Integer, ByRef fWin As Scene) As Vector3
        Return Nothing
    End Function

    Public Function GetSensorText(ByVal index As Integer, ByVal formnumber As Integer, ByVal always As Boolean) As String
        Return Nothing
    End Function

    Public Function GetLogText(ByVal index As Integer, ByVal formNumber As Integer, ByVal always As Boolean) As String
        Return Nothing
    End Function

    Private Function getRealtimeText(ByVal a As Integer, ByVal b As Integer) As String
        Return Nothing
    End Function


#Region "Icons"
    Public Sub updateIcons()
    End Sub
    ''' <summary>
    ''' updateIcons(index) binds here, and a call with no arguments binds to the parameterless
    ''' overload above.
    ''' </summary>
    Public Sub updateIcons(ByVal index As Integer)
    End Sub
    Private Sub updateIconsForWindow(ByVal a As Integer)
    End Sub


    Public Sub CreateIcons(ByVal index As Integer, ByVal startVector As Vector3, ByVal colour As System.Drawing.Color, ByVal iconType As iconTypes, ByVal lineVector As Vector3, ByVal iconCount As Integer)




    End Sub

#End Region

#Region "Graphics Updates"


    Public Sub UpdateGraphicsAll()
     
    End Sub

    ''' <summary>
    ''' An Integer argument binds here and an Integer array binds to the next overload, while a
    ''' Boolean argument or no argument binds to the version with the optional updateShapes flag.
    ''' </summary>
    Public Sub UpdateGraphics(ByVal index As Integer)
    End Sub

    Public Sub UpdateGraphics(ByVal indexArray() As Integer)
    End Sub

    Public Sub UpdateGraphics(Optional ByVal updateShapes As Boolean = False)
    End Sub


    Public Sub UpdateGraphicsShapesWindows(ByVal window As Integer)
    End Sub
    Public Sub UpdateGraphicsShapes()
    End Sub
    Public Sub UpdateGraphicsShapes(ByVal airwaynumbers() As Integer)
    End Sub

    Public Sub UpdateColours(ByVal formNumber As Integer)
    End Sub
    Public Sub UpdateColours()
    End Sub
    Public Sub UpdateColours(ByVal index As Integer, ByVal formNumber As Integer)
    End Sub

    ''' <summary>
    ''' colorChoice defaults to 0 when omitted; the array overload below instead takes a Boolean
    ''' setting for a whole selection.
    ''' </summary>
    Public Sub HighLight(ByVal index As Integer, ByVal formNumber As Integer, Optional ByVal colorChoice As Integer = 0)
    End Sub

    Public Sub ShowHighLights()
    End Sub
    Public Sub HighLight(ByVal selectionArray() As Integer, ByVal setting As Boolean)
       
    End Sub

    Public Sub HighLightReset()


    End Sub

    Public Sub UpdateGraphicsShapes(ByVal index As Integer)
    End Sub

    ''' <summary>
    ''' smoothShading is True unless the caller passes False.
    ''' </summary>
    Public Function CreateAirwayTriangles(ByVal index As Integer, ByVal LineCoord As linesegment3d, Optional ByVal smoothShading As Boolean = True) As CyreVan.CustomVertex.PositionNormalColored()
        Return Nothing
    End Function

    Public Function CreateAirwayColors(ByVal index As Integer, ByVal colour As System.Drawing.Point) As Integer()
        Return Nothing
    End Function
#End Region

    Public Sub resizememory(ByVal formNumber As Integer)

    End Sub
    Public Sub animateFlows(ByVal frametime As Double, ByVal firstPass As Boolean)

    End Sub


    Public Function TriangleStripSphere(ByVal radius As Single) As VertexPNC
        Return Nothing
    End Function

End Class
