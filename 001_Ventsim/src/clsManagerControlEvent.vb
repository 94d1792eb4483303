Imports Ventsim.PublicEnums.TypeFunctionalAreas
Imports System.Runtime.InteropServices
Imports Ventsim.PublicEnums
Imports QualaTro

''' <summary>
''' Holds the mouse, selection, measuring and escape-route state that the mouse and keyboard
''' handlers for the model view share between events.
''' </summary>
Public Class clsManagerControlEvent
    Public mouse As mouseHistoryType
    Public mouseClickInProgress As Boolean
    Public mouseScrollCompletingForText As Integer
    Public mouseScrollCompletingForNodes As Integer
    Public zoomInProgress As Boolean
    Public iconMovingInProgress As Boolean
    ''' <summary>
    ''' Keyed by icon index, so an icon can only be held once however often it is added.
    ''' </summary>
    Private iconIndexesInMoving As Dictionary(Of Integer, Boolean)
    ''' <summary>
    ''' Point is a structure, so reading this field gives a copy; change it by assigning a whole new
    ''' Point.
    ''' </summary>
    Public currentMouseCursorFormPosition As Point
    Public tempPointStart As Point 'used to mark the location of a left mouse click (first point of the icon that is being moved)
    Public continueActionFlag As Boolean
    ''' <summary>
    ''' Indicates that an action is being repeated
    ''' </summary>
    ''' <remarks>This is used to answer if text should be un/hidden after you have clicked them or not</remarks>
    Public continuousActionInProgress As Boolean
    Public measureIndexList As List(Of Integer) 'should try to keep this as small as possible.  keep it to only the ventilation heading starting points
    Private measureDistance As Double
    ''' <summary>
    ''' Stores the selected Airways direction
    ''' </summary>
    Public SelectedAirwaysDirection() As Integer

    Private CurrentAreaZeroCount As Integer() 'used to track which ventilation areas are valid with no airways attached to them
    Public moveType As MoveTypes
    Public copyType As MoveTypes

    Private copyZero As Boolean
    Public mouseHovering As Boolean
    ''' <remarks>Mostly used to suppress the 'Delete all data' warning dialog</remarks>
    Public doNotShowAgainFlag As Boolean 'when deleting multiple objects, the first time asks if you want to delete all, and the rest of them it doesn't try to ask you anything

    Public SelectMultiFlag As PublicEnums.TypeSelects
    Public shortPathSelection As List(Of Integer) 'Used in managers.shortpath
    Private toggle As Boolean

    Public textToggleState As Boolean

    Private iconMovingControlZero As Boolean
    Private DrawingControlZero As Boolean
    Private ResizingAirwayControlZero As Boolean
    Private InsertIconControl As Boolean
    Private ResizingTextControl As Boolean
    '07.1.1.2 adding the ability to do a control-drag zoom on the airways
    Public panInProgress As Boolean
    Private continuousActionInProgress_old As Boolean
    Private controlDragZoomInProgress As Boolean
    Private mouseLeftDownFlag As Boolean


    Public PreviousScreenPoint As Point
    '09.0.0.91 ignoring the first move if the door is the only thing that is drawn
    Public ExtraDoorDrawn As Boolean
    Private dCompareSmall As Point
    Private GasTypeToProcess As TypeGasManager
    Private GasTypeProcessed As Boolean

    Friend escapeRouteDlg As dlgEscapeRoutes


    Private BeginTime As TimeSpan
    Friend escapeRouteIndex As Integer

    Public Sub iconMovingInProgressIndexAdd(ByVal index As Integer)
    End Sub
    Public Sub iconMovingInProgressIndexClear()
    End Sub

    Public Function IconMovingInProgressIndexes() As Integer()
        Return Nothing
    End Function

    Private Function HasMouseJustGoneUp(ByVal eventData As TypeMouseStatus) As Boolean
        Return True
    End Function

    Private Function HasMouseMovedOutOfArea(ByVal mousePoint As Point) As Boolean
        Return True
    End Function

    Public Function HasMouseMovedFarEnough(ByVal x As Integer, ByVal y As Integer, Optional ByVal distance As Integer = 10) As Boolean
        Return True
    End Function

    Private Function IsSnapMode() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Turns the Windows Forms mouse arguments into the TypeMouseStatus that the other mouse
    ''' handlers take.
    ''' </summary>
    Public Function processMouseData(ByVal e As MouseEventArgs) As TypeMouseStatus
        Return Nothing
    End Function
    Public Function getCurrentMouse() As TypeMouseStatus
        Return Nothing 'current mouse data.
    End Function
    Public Function MouseDefineAction(ByVal eventdata As TypeMouseStatus) As userActionsTypes
        Return Nothing
    End Function


    Private Sub CheckForClickOrDoubleClick(ByVal eventData As TypeMouseStatus, ByVal isDoubleClick As Boolean)
    End Sub
    Private Sub CheckForMouseScroll(ByVal eventData As TypeMouseStatus)
    End Sub

    Public Sub MouseInitiate(ByVal eventdata As TypeMouseStatus)
    End Sub
    Public Sub MouseMover(ByVal eventData As TypeMouseStatus)
    End Sub
    Private Sub MoverDraw(ByVal eventData As TypeMouseStatus)
    End Sub
    ''' <summary>
    ''' ByRef lets this routine replace the caller's EscapeFrom variable, not just change the object
    ''' it refers to.
    ''' </summary>
    Public Sub AddEscapeRoute(ByRef escape As VentsimGraph.EscapeFrom)
    End Sub
    Public Sub measureCalculations(ByVal eventData As TypeMouseStatus)
    End Sub
    Public Sub DisplayEscapeRoutes()
    End Sub
    Public Sub CloseEscapeRoutes()
    End Sub
    ''' <summary>
    ''' Shared, so it can format a time without an instance of this class.
    ''' </summary>
    Public Shared Function FormatTimeSpan(ByVal t As TimeSpan) As String
        Return Nothing
    End Function

    Private Sub moverControl(ByVal eventData As TypeMouseStatus)
    End Sub
    Public Sub MouseUpper(ByVal eventData As TypeMouseStatus)
    End Sub
    Public Sub InitiateRamp(ByVal index As Integer)
    End Sub
    Public Sub MouseDoubleClicker(ByVal eventdata As TypeMouseStatus)
    End Sub

    Private Sub MagnifySomeZoom(ByVal zoomLevel As Integer)
    End Sub

    Public Function MoveToPoint(ByVal mousePoint As Point) As Boolean
        Return True
    End Function
    Public Function ZoomToPoint(ByVal mousePoint As Point) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' This is a simplified way of doing it and may need to be expanded for group selection
    ''' </summary>
    ''' <param name="airway"></param>
    ''' <param name="currentMode"></param>
    ''' <remarks></remarks>
    Public Sub SelectAirway(ByVal airway As Integer, ByVal currentMode As ScreenModeType, Optional ByVal SelectGroup As Boolean = True)
    End Sub

    ''' <summary>
    ''' Overload for several airways at once. keepSelected defaults to False and SelectGroup
    ''' defaults to True when the caller leaves them out.
    ''' </summary>
    Public Sub SelectAirway(ByVal airways As Integer(), ByVal currentMode As ScreenModeType, Optional ByVal keepSelected As Boolean = False, Optional ByVal SelectGroup As Boolean = True)
    End Sub

    ''' <summary>
    ''' The dictionary is passed ByRef, so the caller's variable may be pointing at a different
    ''' dictionary after the call. keepSelected defaults to False and SelectGroup defaults to True.
    ''' </summary>
    Public Sub SelectAirway(ByRef airwaysSelected As Dictionary(Of Integer, Boolean), ByVal currentMode As ScreenModeType, Optional ByVal keepSelected As Boolean = False, Optional ByVal SelectGroup As Boolean = True)
    End Sub

    Public Sub MouseClicker(ByVal eventData As TypeMouseStatus)
    End Sub
    Public Sub MouseWheeler(ByVal e As TypeMouseStatus)
    End Sub

    Private Sub MagnifySomeText()
    End Sub
    Private Sub MagnifySomeNodes()
    End Sub
    Private Sub MagnifySomeSubs()
    End Sub

    ''' <summary>
    ''' escape routine (to kill the queue re controls)
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EscapeKey(Optional ByVal JustResetCursor As Boolean = False)
    End Sub

    Public Sub KeyDowner(ByVal e As KeyEventArgs)
    End Sub

    Public Sub QuickViewRecallPrevious()
    End Sub

    Public Sub QuickViewRecallNext()
    End Sub

    Public Sub KillMeasure()
    End Sub


    Public Sub KillContinuousDraw()
    End Sub

    ''' <summary>
    ''' The KeyEventArgs is passed ByRef, so the caller's variable may be replaced during the call.
    ''' </summary>
    Public Sub KeyReleaseUp(ByRef e As KeyEventArgs)
    End Sub

    '<=v5.1
    Public Function vLock() As Boolean
        Return True
    End Function

End Class
