Imports NLog
Imports SharpDX

''' <summary>
''' Holds the input state for one 3D view. Every field is per instance, so each instance tracks its
''' own mouse, measuring and selection progress.
''' </summary>
Public Class clsManagerControlEvent

    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned. A SyncLock on Nothing throws at
    ''' run time, so it must be given an object before any code locks on it.
    ''' </summary>
    Private lockObject As Object
    ''' <summary>
    ''' Shared, so every instance writes through one logger, which NLog names after this class.
    ''' </summary>
    Private Shared logger As Logger = NLog.LogManager.GetCurrentClassLogger
    Public mouse As mouseHistoryType
    Public mouseClickInProgress As Boolean
    ''' <summary>
    ''' This counter and the next are Integers, so each instance starts them at 0.
    ''' </summary>
    Public mouseScrollCompletingForText As Integer
    Public mouseScrollCompletingForNodes As Integer
    Public zoomInProgress As Boolean
    Public moveInProgress As Boolean
    Public iconMovingInProgress As Boolean
    ''' <summary>
    ''' Created here, so it starts empty rather than Nothing. Dictionary.Add throws on a repeated
    ''' key, while assigning through the indexer overwrites the old value.
    ''' </summary>
    Private iconMovingInProgressIndex As New Dictionary(Of Integer, Boolean)
    Public currentMouseCursorFormPosition As Point
    Public tempPointStart As Point
    Public continueActionFlag As Boolean
    Public continuousActionInProgress As Boolean
    ''' <summary>
    ''' Created here, so it is empty rather than Nothing before the first measurement. The related
    ''' measure lists below have no initializer and stay Nothing until assigned.
    ''' </summary>
    Public measureIndexList As New List(Of Integer)
    ''' <summary>
    ''' Declared without New. This list, the other lists and the arrays without an initializer are
    ''' Nothing until assigned, so check them before reading Count or indexing.
    ''' </summary>
    Public shortPathTotalSelection As List(Of Integer)
    Public measureAirwayLengthList As List(Of Single)
    Public measureResistanceSumList As List(Of Single)
    Public measureAirwayCountList As List(Of Integer)
    ''' <summary>
    ''' The only numeric field given a starting value. The other numbers in this class start at 0
    ''' and the Booleans at False.
    ''' </summary>
    Private screenScaleTmp As Double = 0.1
    Public SelectedAirwaysDirection() As Integer
    Private newAlteredAirway() As Integer
    ''' <summary>
    ''' Shares the MoveTypes enum with copyType below. Both start at the enum's zero value until
    ''' something sets them.
    ''' </summary>
    Public moveType As MoveTypes

    Public copyType As MoveTypes
    Private mouseHovering2 As Boolean
    Public mouseHovering As Boolean
    Public doNotShowAgainFlag As Boolean
    Public SelectMultiFlag As TypeSelects
    Public shortPathSelection As List(Of Integer)
    Public joinRoom As Boolean
    Public textToggleState As Boolean
    Private mouseHovering9 As Boolean
    Private mouseHovering10 As Boolean
    Private mouseHovering11 As Boolean
    Private mouseHovering12 As Boolean
    Private mouseHovering13 As Boolean
    Public panInProgress As Boolean
    Public newRotateDraw As Boolean
    Public rotationMadeFlag As Boolean
    Public oldContinueDrawingFlag As Boolean
    Public PreviousScreenPoint As Point
    Public InHVACDrawingView As Boolean
    Public AirwayForDrawingGuide As Integer
    Public ReferenceAirwayForAngleDrawingGuide As Integer
    Public JustMadeARoomDuctConnection As Boolean
    Public ShowInvalidCross As Boolean
    Public InvalidCrossNewIndex As Integer
    Public InvalidCrossLockedIndex As Integer
    Public PrevHighlightedRoom As Integer
    Public PrevZBeforeLockingToRoom As Single

    ''' <summary>
    ''' Written out as System.Drawing.Point. The unqualified Point fields get their type from the
    ''' file's imports, so they need not be the same type as this one.
    ''' </summary>
    Public prevMousePanPosition As System.Drawing.Point
    Public screenOrientationPrevious As Boolean

    ''' <summary>
    ''' Friend, so any code in the same assembly can reach it. It is Nothing until a dialog is
    ''' assigned.
    ''' </summary>
    Friend dlg As dlgEscapeRoutes
    ''' <summary>
    ''' TimeSpan is a structure, so this starts as TimeSpan.Zero rather than Nothing.
    ''' </summary>
    Private timerInterval As TimeSpan
    ''' <summary>
    ''' Public despite the leading underscore, so outside code can read and overwrite it. It starts
    ''' at 0.
    ''' </summary>
    Public _newestBranchAdded As Integer
    Public irregularSelectionPoints As List(Of Point)

    Public Sub iconMovingInProgressIndexAdd(index As Integer)

    End Sub

    Public Sub iconMovingInProgressIndexClear()

    End Sub

    ''' <summary>
    ''' Callers get Nothing, not an empty array. Test the result for Nothing before reading Length
    ''' or looping over it.
    ''' </summary>
    Public Function IconMovingInProgressIndexes() As Integer()
        Return Nothing
    End Function

    ''' <summary>
    ''' The result does not depend on e. Every call returns True.
    ''' </summary>
    Public Function InitiateRotation(e As TypeMouseStatus) As Boolean
        Return True
    End Function

    Private Function AllowMovingSelection(formPoint As Point) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' When distance is omitted it is 10. The result is True for any x, y and distance, so any
    ''' check gated on it always passes.
    ''' </summary>
    Public Function HasMouseMovedFarEnough(x As Integer, y As Integer, Optional distance As Integer = 10) As Boolean
        Return True
    End Function


    Private Function AllowMovingAirways() As Boolean
        Return True
    End Function

    Private Function AllowMovingGroups() As Boolean
        Return True
    End Function

    Private Function AllowMovingShortPath() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Return Nothing gives the return type's default value. That is a null reference if
    ''' TypeMouseStatus is a class, or a zeroed value if it is a structure.
    ''' </summary>
    Public Function processMouseData(e As MouseEventArgs) As TypeMouseStatus
        Return Nothing
    End Function

    Public Function getCurrentMouse() As TypeMouseStatus
        Return Nothing
    End Function

    ''' <summary>
    ''' As with processMouseData, the result is the default value of userActionsTypes, whatever
    ''' eventdata holds.
    ''' </summary>
    Public Function MouseDefineAction(eventdata As TypeMouseStatus) As userActionsTypes
        Return Nothing
    End Function

    Public Sub MouseInitiate(eventdata As TypeMouseStatus)


    End Sub

    Public Function AllowMovingBranches() As Boolean
        Return True
    End Function

    Public Sub InitiatePan(eventdata As TypeMouseStatus, noPointFind As Boolean)


    End Sub

    Public Sub InitiateMeasure(eventData As TypeMouseStatus)


    End Sub

    Public Sub MouseMover(eventData As TypeMouseStatus)



    End Sub

    Public Sub AllowViewRotateandPan(eventdata As TypeMouseStatus)


    End Sub


    ''' <summary>
    ''' The ByRef outputs foundIndex, cursorposition and normal are never written. The caller's
    ''' variables keep the values they had before the call, even though the function reports True.
    ''' </summary>
    Public Function CheckForCursorRoomIntersection(cursorPosForm As Point, ByRef foundIndex As Integer, ByRef cursorposition As Vector3, ByRef normal As Vector3) As Boolean
        Return True

    End Function

    Public Sub RotateView(eventData As TypeMouseStatus)

    End Sub
    ''' <summary>
    ''' escape is passed ByRef but never reassigned, so the caller's reference is left as it was.
    ''' </summary>
    Public Sub AddEscapeRoute(ByRef escape As VentsimGraph.EscapeFrom)


    End Sub
    Public Sub measureCalculations(eventData As TypeMouseStatus)
    End Sub

    Public Sub DisplayEscapeRoutes()
    End Sub

    Public Sub CloseEscapeRoutes()
    End Sub

    ''' <summary>
    ''' Shared, so it can be called without an instance. It returns Nothing for every t, so calling
    ''' String members on the result throws.
    ''' </summary>
    Public Shared Function FormatTimeSpan(t As TimeSpan) As String
        Return Nothing
    End Function

    Public Sub PanView(eventData As TypeMouseStatus)

    End Sub
    Public Sub MouseUpper(eventData As TypeMouseStatus)



    End Sub

    Private Sub endDragDraw()

    End Sub

    ''' <summary>
    ''' getList defaults to False. Either value gives Nothing, so callers must check before indexing
    ''' the result.
    ''' </summary>
    Private Function DefineAlteredAirways(Optional ByVal getList As Boolean = False) As Integer()
        Return Nothing

    End Function
    Public Sub calculateOrthogonalRoomEdge(room As CyreVan.Room, toPosition As Vector3, semiOrthogonal As Boolean)

    End Sub

    Public Sub InitiateBordAndPillar(index As Integer)

    End Sub

    Public Sub InitiateRamp(index As Integer)

    End Sub

    Private Sub updateScratchAirway(a As QualaTro.pointInfoType)

    End Sub

    Public Sub MouseDoubleClicker(eventdata As TypeMouseStatus)

    End Sub

    Private Sub modifyQuickViews(index As Integer)

    End Sub
    ''' <summary>
    ''' Returns True for any mousePoint. ZoomToPoint below does the same.
    ''' </summary>
    Public Function MoveToPoint(mousePoint As Point) As Boolean
        Return True
    End Function
    Public Function ZoomToPoint(mousePoint As Point) As Boolean
        Return True
    End Function

    Public Sub finishIrregularDrawing()

    End Sub

    Public Sub ApplyAttributesToSelection()

    End Sub

    Public Sub MouseClicker(eventData As TypeMouseStatus)

    End Sub

    Private Sub SelectShortPathAirways()

    End Sub
    Private Function SearchForRoomIndexesForColoring(index As Integer) As List(Of Integer)
        Return Nothing
    End Function
    ''' <summary>
    ''' The first of three SelectAirway overloads. VB picks the overload from the argument type: one
    ''' Integer, an Integer array, or a Dictionary. SelectGroup defaults to True in all three.
    ''' </summary>
    Public Sub SelectAirway(airway As Integer, currentMode As ScreenModeType, Optional ByVal SelectGroup As Boolean = True)

    End Sub

    ''' <summary>
    ''' keepSelected defaults to False here and in the Dictionary overload. The single-index
    ''' overload has no such parameter.
    ''' </summary>
    Public Sub SelectAirway(airways() As Integer, currentMode As ScreenModeType, Optional ByVal keepSelected As Boolean = False, Optional ByVal SelectGroup As Boolean = True)

    End Sub

    ''' <summary>
    ''' The dictionary is taken ByRef, so the caller's reference could be replaced. Its keys are
    ''' airway numbers.
    ''' </summary>
    Public Sub SelectAirway(ByRef airwaysSelected As Dictionary(Of Integer, Boolean), currentMode As ScreenModeType, Optional keepSelected As Boolean = False, Optional SelectGroup As Boolean = True)

    End Sub
    Public Sub MouseWheeler(e As TypeMouseStatus)
    End Sub
    Public Sub ViewSwitchF2()
    End Sub

    Public Sub LevelUp()
    End Sub

    Public Sub LevelDown()

    End Sub

    Public Sub KeyDowner(e As KeyEventArgs)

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
    ''' Takes KeyEventArgs ByRef, unlike KeyDowner, which takes it ByVal.
    ''' </summary>
    Public Sub KeyReleaseUp(ByRef e As KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Gives True on every call, so any branch that waits on it being False is never taken.
    ''' </summary>
    Public Function vLock() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' form is ByRef, so the caller's variable could be pointed at another form. Here it is left
    ''' unchanged.
    ''' </summary>
    Public Sub SetFormPositionToCursor(ByRef form As Form)

    End Sub
    Private Sub SelectAirwaysByArray(airways() As Integer)

    End Sub

End Class
