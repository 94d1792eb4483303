Imports System.Drawing
Imports System.Threading
Imports SharpDX.Direct3D9
Imports PatchSharpDX
Imports QualaTro
Imports QualaTro.VectorMath
Imports QualaTro.Shapes
Imports CyreVan
Imports SharpDX
Imports SharpDX.Direct3D
Imports VentsimObjects
Imports ceometric.VectorGeometry
Imports VentsimSimulation

''' <summary>
''' Draws the network in the 3D windows and keeps shared render, animation and flight state in
''' fields that other code reads and sets directly.
''' </summary>
Public Class Renderer

	''' <summary>
	''' One logger per class, named after Renderer and shared by all instances.
	''' </summary>
	Private Shared lg As NLog.Logger = NLog.LogManager.GetCurrentClassLogger

#Region "Public Fields"
	Public sdumpStore As Bitmap

	Public pleaseUpdateMe As Boolean
	Public renderQueueFlag As TypeRenderQueue
	'Animation Variables
	Public flight As flightVelocityType
    Public updateRenderInProgress As Boolean
    Public updateWindowInProgress As Boolean
    Public updateMainBuffer As typeDisplayUpdate
    Public levelSelectInProgress As Boolean
	Public hiLightActive As Boolean
#End Region

#Region "PrivateDimensions"
	Private altitudeCorrection As Double
	Private scaleToFit As Boolean
	Private FlightDistance As Double
	Private renderPending As Boolean
	Private flightPending As Boolean

	Private bramdatai As Single
	Private bramdataj As Single

	Private PlaneCradleDirection As Single
	Private PlaneBankAngle As Single
	' variables to control mouse buffering for slow machines
	Private nlastx As Single
	Private lastMouseMove As DateTime
	Private currentGOTC As Long ' global object to control redraws
	Private PauseRedrawTimer As Boolean
	Private LastMouseXpos As Single
	Private currentIteration As Integer
	Private lastPauseRedrawPosition As Single
	Private FlightTotalDistance As Double
	Private SegDistance As Double
	Private SegDistOld As Double

	Private drawGameViewFlag As Boolean

#End Region

	Public fastDrawRequired As Boolean
	Public autoSimLastStatus As Boolean
	''' <summary>
	''' Declared without a size, so the array is Nothing until assigned; indexing it first throws
	''' NullReferenceException.
	''' </summary>
	Public animateFlagLastStatus() As Boolean
	Public [switch] As Boolean

	Public Sub RenderToImage(ByVal window As Integer)
	End Sub

#Region "Fight Path Functions"
	''' <summary>
	''' Add the bullet object to the list so it can be animated
	''' </summary>
	''' <param name="target">Target location</param>
	''' <param name="direction">Direction of the bullet travel (normalized)</param>
	''' <param name="position">Current locatin of the bullet</param>
	''' <param name="index">Index of the creator of the bullet</param>
	Public Sub CreateBullet(ByVal target As SharpDX.Vector3, ByVal direction As SharpDX.Vector3, ByVal position As SharpDX.Vector3, ByVal index As Integer)
	End Sub
	''' <summary>
	''' Add the explosion to the queue for animation
	''' </summary>
	''' <param name="index">Explosion object with its location</param>
	Public Sub CreateExplosion(ByVal index As Integer)
	End Sub
	''' <summary>
	''' Starts all of the flights on the current surface
	''' </summary>
	Public Sub StartFlight()
	End Sub
	''' <summary>
	''' Checks to see if flight is underway
	''' </summary>
	Public ReadOnly Property IsInFlight()
		Get
			' With no As clause the property is typed Object; Nothing read as Boolean converts to
			' False.
			Return Nothing
		End Get
	End Property
	''' <summary>
	''' Stops all of the flights on the current surface
	''' </summary>
	Public Sub StopFlight()
	End Sub

	''' <summary>
	''' Delete the current flight path and stops any current flights
	''' </summary>
	Public Sub ClearFlightPath()
	End Sub
	''' <summary>
	''' Sets the current flight path (defined in CSV file) to use for animating the flight
	''' </summary>
	''' <param name="newFlightPath">New flight path in list format</param>
	Public Sub AddFlightPath(ByVal newFlightPath As List(Of typeFlightPathPoint))
	End Sub
	''' <summary>
	''' Return the current flight path (defined in CSV file) to use for animating the flight
	''' </summary>
	Public Function GetCurrentFlightPath() As List(Of typeFlightPathPoint)
		' Callers get Nothing, not an empty list, so they must test for Nothing before iterating.
		Return Nothing
	End Function
	''' <summary>
	''' Stops any current flights and returns the flight back to start
	''' </summary>
	Public Sub RestartCurrentFlight()
	End Sub
	''' <summary>
	''' Plays the existing flight paths in sequence, using thread to maintain UI control
	''' </summary>
	Public Async Sub PlayFlightPath()
	End Sub

#End Region

	''' <summary>
	''' Isolates the animation to a seperate thread.
	''' </summary>
	Public Sub animateExplosion(ByVal timerChange As Double, Optional ByVal shootBullet As Boolean = False)
	End Sub

	Public Sub ResetSolidsAirways(ByVal index As Integer)
	End Sub

	Private Function GetCursorClientPoint() As System.Drawing.Point
		' Nothing for a Point structure yields Point.Empty, that is (0, 0).
		Return Nothing
	End Function
	Private Sub ClearIconMapImages()
	End Sub
	Public Sub IconMapImagesToModel()
	End Sub
	Private Sub ApplyPresetIconMaps(ByVal presets As IEnumerable(Of QualaTro.PresetBase))
	End Sub
	Private Sub UpdateIconMapTextures()
	End Sub
	Private Function IsIconMapReady() As Boolean
		' Always reports the icon maps as ready.
		Return True
	End Function

	Public Sub CreateBackground(ByVal width As Integer, ByVal height As Integer)
	End Sub
	Public Function GetWindow(ByVal formNumber As Integer) As Scene
		' Callers get Nothing, not a Scene, for every window number.
		Return Nothing
	End Function
	Public Sub SetCamera(ByVal formNumber As Integer)
	End Sub
	''' <summary>
	''' The rendering routine.
	''' </summary>
	Public Sub animationUpdate()
	End Sub
	''' <summary>
	''' Update sensor calibration text
	''' </summary>
	Public Sub UpdateSensorTextOnly()
	End Sub
    Public Sub TextCollect()
    End Sub

	Public Sub UpdateAllFormText()
	End Sub

	''' <summary>
	''' Offset defaults to Point.Empty and floatText to Nothing when omitted. textString is ByRef,
	''' so a caller's variable could be reassigned.
	''' </summary>
	Public Function CreateTextBoxes(ByVal formNumber As Integer, ByRef textString As String, ByVal Location3DVals As (SharpDX.Vector3, SharpDX.Vector3), ByVal index As Integer, ByVal type As TextBoxType, Optional ByVal offset As System.Drawing.Point = Nothing, Optional ByVal floatText As TypeTextItem = Nothing, Optional ByVal forRoom As Boolean = False, Optional ByVal forDoor As Boolean = False, Optional ByVal pointerPosRatio As Single = 0.5) As TypeTextBox3D
		Return Nothing
	End Function
	Private Function GetTextColour(ByVal index As Integer, ByVal alpha As Single) As System.Drawing.Color
		' Nothing for a Color yields Color.Empty, whose IsEmpty is True.
		Return Nothing
	End Function
	Private Function BlendColours(ByVal colour1 As System.Drawing.Color, ByVal colour2 As System.Drawing.Color, ByVal ratio As Double) As System.Drawing.Color
		' Returns Color.Empty regardless of the two colours and the ratio.
		Return Nothing
	End Function
	Private Function IsTextVisible(ByVal item As Object) As Boolean
		' Every item is treated as visible.
		Return True
	End Function

	Public Sub DrawTextInBox(ByVal formNumber As Integer, ByVal vp As SharpDX.Viewport)
	End Sub
	Public Sub MakeTextBoxes(ByVal formNumber As Integer, ByVal vp As SharpDX.Viewport)
	End Sub
	Public Sub GameText(ByVal formnumber As Integer)
	End Sub
	Public Sub DrawPowerText(ByVal formnumber As Integer)
	End Sub
	Private Sub DrawStatusText()
	End Sub
	Public Sub DrawDXFTextNames(ByVal formNumber As Integer, ByVal isVisible As SharpDX.Func(Of Integer, Integer, Boolean))
	End Sub
	Public Function RenderBoxes(ByVal formNumber As Integer)
		' With no As clause the function is typed Object, so callers get Nothing unless they
		' convert it.
		Return Nothing
	End Function


	''' <summary>
	''' The ByRef arguments let the method write back to the caller's variables. A literal or
	''' expression passed here is copied to a temporary, and any write to it is lost.
	''' </summary>
	Public Function AddFastText(ByVal formNumber As Integer, ByRef myText As String, ByRef location As SharpDX.Vector3, ByRef view As SharpDX.Viewport, ByRef scale As Single, ByRef colour As System.Drawing.Color, ByRef fontFlag As FontRenderFlags, ByRef textSize As Single, Optional rotation As Single = 0) As Boolean
		' Always reports success.
		Return True
	End Function

	''' <summary>
	''' This overload takes a 2D screen location plus a depth, whereas the other takes a 3D location
	''' and a viewport. The argument type decides which one runs.
	''' </summary>
	Public Function AddFastText(ByVal formNumber As Integer, ByRef myText As String, ByRef location As SharpDX.Vector2, ByRef screenDepth As Single, ByRef scale As Single, ByRef colour As System.Drawing.Color, ByRef fontFlag As FontRenderFlags, Optional ByVal AddBorder As Boolean = True) As Boolean
		' Always reports success.
		Return True
	End Function


	''' <summary>
	''' formnumber is Single here, unlike the Integer window numbers elsewhere; an Integer argument
	''' widens to it implicitly. With no As clause the result is Object.
	''' </summary>
	Public Function GetRelativeScale(ByVal formnumber As Single, ByVal location As SharpDX.Vector3, ByVal scaleText As Single, ByVal textSize As Single)
		Return Nothing
	End Function

	Private Sub PrepareText()
	End Sub
	Public Sub DRAWTEXT(ByVal formNumber As Integer)
	End Sub
	Public Function CalcTextPosition(ByRef iconPos As Single, ByRef NoTextMovement As Boolean) As Single
		' Nothing for a Single returns 0.
		Return Nothing
	End Function
	Public Function CalcDataBoxPointerPosition(ByVal iconPos As Single, ByVal NoTextMovement As Boolean, ByVal DataBoxPos As FavouritePosition) As Single
		' Nothing for a Single returns 0.
		Return Nothing
	End Function


	Public Sub RenderPrinterVectors(ByVal drawingSurface As Graphics, ByVal eventObject As Drawing.Printing.PrintPageEventArgs, ByVal drawBorder As Boolean)
	End Sub
	Public Sub RenderPrinterImage(ByVal eg As Graphics, ByVal e As Drawing.Printing.PrintPageEventArgs, ByVal drawBorder As Boolean)
	End Sub
	Private Sub PrintAirways(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintNodes(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintIcons(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintPolygon(ByVal formNumber As Integer, ByVal points() As System.Drawing.Point)
	End Sub
	''' <summary>
	''' An omitted offset defaults to Point.Empty, so the segment is printed with no shift.
	''' </summary>
	Private Sub PrintLineSegment(ByVal formNumber As Integer, ByVal segment As linesegmentLocal, Optional ByVal offset As System.Drawing.Point = Nothing)
	End Sub
	Private Sub PrintText(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintGrid(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintBorder(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintLegend(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintTitle(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintScale(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintDxf(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintSolids(ByVal formNumber As Integer)
	End Sub
	Private Sub PrintHighlights(ByVal formNumber As Integer)
	End Sub
	''' <summary>
	''' Renders the specified window
	''' </summary>
	''' <param name="windowNumber">The window number to be rendered</param>
	''' <param name="HideText">Should the labels in the window be hidden</param>
	Public Sub RenderWindow(ByVal windowNumber As Integer, Optional ByVal HideText As Boolean = False)
	End Sub
	''' <summary>
	''' Renders the specified window
	''' </summary>
	''' <param name="windowNumber">The window number to be rendered</param>
	''' <param name="HideText">Should the labels in the window be hidden</param>
	Public Sub RenderWindow(ByVal windowNumber As Integer, ByRef backbuffer As Surface, ByRef zbuffer As Surface, ByRef fSwapchain As DSwapChain, ByRef handle As IntPtr, ByVal width As Integer, ByVal height As Integer, Optional ByVal showBackground As Boolean = True, Optional ByVal hideText As Boolean = False)
	End Sub

	Private Sub RenderSceneObjects(ByVal device As SharpDX.Direct3D9.Device, ByVal context As GraphicsContext, ByVal formNumber As Integer)
	End Sub
	Private Sub RenderOverlay(ByVal device As SharpDX.Direct3D9.Device, ByVal context As GraphicsContext, ByVal formNumber As Integer)
	End Sub
	Private Sub SetDeviceViewport(ByVal device As SharpDX.Direct3D9.Device, ByVal width As Integer, ByVal height As Integer)
	End Sub
	Private Function GetGraphicsContext() As GraphicsContext
		' Callers get Nothing, not a graphics context.
		Return Nothing
	End Function
	''' <summary>
	''' Renders the model to be displayed. Adjust buffer information based on this rendering.
	''' </summary>
	Public Sub RenderModel(Optional ByVal hide2DText As Boolean = False, Optional ByVal hide3DText As Boolean = False, Optional ByVal printingFlag As Boolean = False, Optional ByVal WindowsNumber As Integer = -1)
	End Sub

	Public Sub RebuildOrientationArrows()
	End Sub
	Public Sub AnimationPause(Optional ByVal UpdateScreen As Boolean = True)
	End Sub
	Public Sub AnimationUnpause(Optional ByVal UpdateScreen As Boolean = True)
	End Sub

	''' <summary>
	''' Create the triangles for a box selection. This is for either general box selection, or rumbox creation
	''' </summary>
	''' <param name="fromPoint">First point on screen</param>
	''' <param name="toPoint">Second point on screen</param>
	''' <param name="ConstructRoom">Are we creating a rum box, or doing a selection box. Rumboxes are in 3D, and rotate with the line created in the Top view.</param>
	Public Sub CreateWindowBox(ByVal fromPoint As System.Drawing.Point, ByVal toPoint As System.Drawing.Point, Optional ByVal ConstructRoom As Boolean = False)
	End Sub

	''' <summary>
	''' Create the triangles for a box selection
	''' </summary>
	''' <param name="cursorPoint">Point in 3D to draw box square</param>
	Public Sub createCursor3D(ByVal cursorPoint As SharpDX.Vector3)
	End Sub

	''' <summary>
	''' Create all the triangles needed for the grid in the current window
	''' </summary>
	Public Sub CreateGrid()
	End Sub

	''' <summary>
	''' Create all the triangles needed for the grid in the selected window
	''' </summary>
	Public Sub CreateGrid(ByVal formNumber As Integer)
	End Sub

	''' <summary>
	''' Create all the triangles needed for the grid
	''' </summary>
	Public Sub CreateGrid(ByVal centerz As Single, ByVal formNumber As Integer)
	End Sub

	''' <summary>
	''' Creates all of the triangles for a section view from the centerline in screen coordinates
	''' </summary>
	Public Sub createGridSectionView(ByVal centerz As Single, ByVal formnumber As Integer)
	End Sub
	''' <summary>
	''' A Boolean argument selects this overload. An Integer argument selects the per-window
	''' overload below.
	''' </summary>
	Public Sub FitAll(Optional ByVal updateScreen As Boolean = True)
	End Sub
	''' <summary>
	''' The Optional updateScreen means FitAll(n) alone both fits window n and updates the screen.
	''' </summary>
	Public Sub FitAll(ByVal formNumber As Integer, Optional ByVal updateScreen As Boolean = True)
	End Sub
	Public Sub ZoomToLayers(ByVal formNumber As Integer, ByVal center As SharpDX.Vector3, ByVal boundingBox As SharpDX.Vector3())
	End Sub
	Public Function GetDxfTrueBoundingBox() As vectordbl3()
		' Callers receive Nothing, not an empty array, and must check before reading bounds.
		Return Nothing
	End Function
	Public Function GetDxfBoundingBox() As SharpDX.Vector3()
		' Callers receive Nothing, not an empty array, and must check before reading bounds.
		Return Nothing
	End Function
	''' <summary>
	''' Shows all tunnels in all levels. Levels above and below currentZ are shifted until currentZ lies on the bottom-most level
	''' </summary>
	Public Sub ShowAllLevels(ByVal formNumber As Integer, Optional ByVal leaveClipping As Boolean = False)
	End Sub
	''' <summary>
	''' Flight computation.
	''' </summary>
	Public Sub Fly(ByVal timerChange As Double)
	End Sub
	''' <summary>
	''' Convert real coordinates to screen coordinate
	''' </summary>
	Public Function RealtoScreen(ByVal vPointXYZ As SharpDX.Vector3, ByVal formNumber As Integer) As SharpDX.Vector3
		' Nothing for a Vector3 gives the origin (0, 0, 0), not a null reference.
		Return Nothing
	End Function
	Public Function GetViewPoint(ByVal formNumber As Integer) As SharpDX.Viewport
		' Nothing for a Viewport structure gives all fields zero, including Width and Height.
		Return Nothing
	End Function

	''' <summary>
	''' Converts a 3D position to a screen coordinate. Sets a global 3DPosition array in screen coordinates
	''' </summary>
	Public Sub RealtoScreen(ByVal formNumber As Integer, Optional ByVal forceAllUpdate As Boolean = False)
	End Sub
	''' <summary>
	''' Converts a line segment to a screen coordinate line segment. This DOES NOT set the global data array (That is done elsewhere)
	''' </summary>
	Public Function RealtoScreen(ByVal index As Integer, ByVal formNumber As Integer) As linesegmentLocal
		' Callers receive Nothing rather than a line segment.
		Return Nothing
	End Function

	''' <summary>
	''' Converts a screen coordinate to a real coordinate and snaps to the given plane at ZPlane.
	''' </summary>
	Public Function ScreentoReal(ByVal mousePoint As System.Drawing.Point, ByVal formnumber As Integer, ByVal fWin As Scene, ByVal zPlane As Single) As SharpDX.Vector3
		' Returns the origin (0, 0, 0) whatever the mouse point or plane.
		Return Nothing
	End Function

	''' <summary>
	''' Converts a screen coordinate to a real coordinate and snaps to the given plane at WorkingZ.
	''' </summary>
	''' <param name="mousePoint">The screen coordinate point</param>
	''' <param name="formNumber">The window number that the mouse point is inside</param>

	Public Function ScreentoReal(ByVal mousePoint As System.Drawing.Point, ByVal formNumber As Integer, ByVal fWin As Scene) As SharpDX.Vector3
		' Returns the origin (0, 0, 0) whatever the mouse point.
		Return Nothing
	End Function

	''' <summary>
	''' All parameters are ByRef, so Pointer and the others can be written back to the caller's
	''' variables.
	''' </summary>
	Public Function ScreentoReal(ByRef mousePoint As System.Drawing.Point, ByRef formNumber As Integer, ByRef fWin As Scene, ByRef Pointer As SharpDX.Vector3) As SharpDX.Vector3
		' Returns the origin (0, 0, 0) whatever the mouse point or pointer.
		Return Nothing
	End Function

	''' <summary>
	''' Same ByRef contract as the unlocked overload above.
	''' </summary>
	Public Function ScreentoRealAxisLocked(ByRef mousePoint As System.Drawing.Point, ByRef formNumber As Integer, ByRef fWin As Scene, ByRef Pointer As SharpDX.Vector3) As SharpDX.Vector3
		' Returns the origin (0, 0, 0) whatever the mouse point or pointer.
		Return Nothing
	End Function


	''' <summary>
	''' Converts a screen coordinate to a real coordinate snapped to line joining two points
	''' </summary>
	''' <param name="mousePoint">The screen coordinate point</param>
	''' <param name="formNumber">The window number that the mouse point is inside</param>

	Public Function ScreentoReal(ByRef mousePoint As System.Drawing.Point, ByRef edgeP0 As SharpDX.Vector3, edgeP1 As SharpDX.Vector3, ByRef formNumber As Integer, ByRef fWin As Scene) As SharpDX.Vector3
		' edgeP1 is ByVal while edgeP0 is ByRef, so only the first end point could be written
		' back.
		Return Nothing
	End Function
	Public Sub updateIcons()
	End Sub
	Public Sub updateIcons(ByVal index As Integer)
	End Sub
	Private Function GetIconVisibility(ByVal index As Integer) As Tuple(Of Boolean, Boolean)
		' Nothing for a Tuple is a null reference; reading Item1 or Item2 from it throws.
		Return Nothing
	End Function
	Private Sub ClearIcons(ByVal index As Integer)
	End Sub
	Public Sub CreateIcons(ByVal index As Integer, ByVal iconNumber As Integer, ByVal baseSizeOffset As Single)
	End Sub

	''' <summary>
	''' For creating the triangles for the icons of airways
	''' </summary>
	Public Sub UpdateGraphicsAll(Optional ByVal updateShapes As Boolean = False)
	End Sub

	''' <summary>
	''' UpdateGraphics() with no arguments resolves to the Optional Boolean overload, not this one.
	''' Pass an Integer to reach this overload.
	''' </summary>
	Public Sub UpdateGraphics(ByVal index As Integer)
	End Sub

	''' <summary>
	''' Takes a batch of airway indices. An array argument selects this overload over the
	''' single-index one.
	''' </summary>
	Public Sub UpdateGraphics(ByVal indexArray() As Integer)
	End Sub

    ''' <summary>
    ''' For creating the triangles for the icons and airway of the given airway
    ''' </summary>
    ''' <param name="updateShapes">Optional: set to true to update the shapes of the surface.  Typically not needed unless screen orientation has changed</param>
    Public Sub UpdateGraphics(Optional ByVal updateShapes As Boolean = False)
    End Sub

	Public Sub UpdateGraphicsAfterActionEnded()
	End Sub
	Public Sub UpdateGraphicsShapesWindows(ByVal window As Integer)
	End Sub

	''' <summary>
	''' For creating the triangles for each shape on the screen in screen coordinates. Specifically, we are
	''' creating the triangles for the current surface. The global variables that control the shape of the airway
	''' are set with a call to UpdateShapes. This global variable is used by this subroutine to create the actual
	''' triangles.
	''' </summary>
	Public Sub UpdateGraphicsShapes()
	End Sub

	''' <summary>
	''' For creating the triangles for each shape on the screen in screen coordinates. Specifically, we are
	''' creating the triangles for the current surface. The global variables that control the shape of the airway
	''' are set with a call to UpdateShapes. This global variable is used by this subroutine to create the actual
	''' triangles.
	''' </summary>
	Public Sub UpdateGraphicsShapes(ByVal airwaynumbers() As Integer)
	End Sub
	Public Sub UpdateColours(ByVal formNumber As Integer)
	End Sub
	''' <summary>
	''' The parameterless call resolves here. An Integer argument selects the per-window overload.
	''' </summary>
	Public Sub UpdateColours()
	End Sub

	''' <summary>
	''' With two Integers the first is the airway index and the second the window.
	''' </summary>
	Public Sub UpdateColours(ByVal index As Integer, ByVal formNumber As Integer)
	End Sub
	Public Sub HighLight(ByVal index As Integer, ByVal formNumber As Integer, Optional ByVal colorChoice As Integer = 0)
	End Sub

	Public Sub ShowHighLights()
	End Sub

	''' <summary>
	''' An Integer array selects this overload. A single Integer selects the per-window overload
	''' above.
	''' </summary>
	Public Sub HighLight(ByVal selectionArray() As Integer, ByVal setting As Boolean)
	End Sub

	Public Sub HighLightReset()
	End Sub

	''' <summary>
	''' For creating the triangles for the icons and airway of the given airway
	''' </summary>
	''' <param name="index">The airway to recreate icons and shapes</param>
	Public Sub UpdateGraphicsShapes(ByVal index As Integer)
	End Sub

	''' <summary>
	''' Creates the final triangle list needed to send to the render window. This subroutine requires the communication of all triangles
	''' needed to create the airway. Multiple calls to this must be made to create the
	''' shape of bends or sections of the shape.
	''' </summary>
	''' <param name="index">The airway number</param>
    Public Function CreateAirwayTriangles(ByVal index As Integer, ByVal LineCoord As QualaTro.linesegmentLocal, Optional ByVal smoothShading As Boolean = True) As CustomVertex.PositionNormalColored()
        ' Callers receive Nothing rather than an empty vertex array.
        Return Nothing
    End Function
	Public Function CreateAirwayColors(ByVal index As Integer, ByVal colour As System.Drawing.Point) As Integer()
		' Callers receive Nothing rather than an empty colour array.
		Return Nothing
	End Function

	Public Sub resizememory(ByVal formNumber As Integer)
	End Sub
	''' <summary>
	''' Adds all time series to coloured triangles based on volts.
	''' </summary>
	''' <remarks></remarks>
	Public Sub animateFlows(ByVal frametime As Double, ByVal firstPass As Boolean)
	End Sub

	''' <summary>
	''' Create a sphere as a triangle strip. I've included one normal for the whole polygon.
	''' </summary>
	Public Function TriangleStripSphere(ByVal radius As Single) As VertexPNC
		' Callers receive Nothing rather than a sphere.
		Return Nothing
	End Function

	''' <summary>
	''' Wraps the Win32 key state call so mouse button state can be polled outside the event
	''' handlers.
	''' </summary>
	Public Class testmouseclass
		''' <summary>
		''' Declare Auto lets the runtime choose ANSI or Unicode marshalling; with only an Integer
		''' parameter the choice has no effect. GetAsyncKeyState reads the key state at the moment
		''' of the call, not from the message queue.
		''' </summary>
		Public Declare Auto Function GetAsyncKeyState Lib "user32.dll" (ByVal vkey As Integer) As Integer
		Public Shared Function MouseIsDown() As Boolean
			' As written this always reports the button as down, whatever GetAsyncKeyState would
			' return.
			Return True
		End Function
	End Class

End Class
