' Converts room and scrubber sizes read from RefugeUserInputcls.InitSectionslist into
' pixel-per-unit ratios for two panels, and derives a diameter from two room answers. It also
' handles mouse events that select, drag, zoom onto and remove People and Scrubber objects found
' by hit-testing through MdiParents. resizepanel writes the public ratio fields, and UserAddHuman
' calls it first, so those fields are current whenever a person is added. A left-button drag puts
' the hit object into MoveMouseDown, and the Scrub mouse-up handler returns it to None.
Imports System.Drawing.Drawing2D
Imports System.Math
Public Class typerefuge1
    Public saveloadcls As SaveLoadClassRefuge
    Public RefugeUserInputcls As ClsRefugeUserInput 'save and load data is stored here
    Public SectionList As List(Of ClsRefugeUserInput.Sections)
    Public SaveLoad As SaveLoadClassRefuge.SaveLoadStructure


    Public boundingboxWidth As Double
    Public boundingboxHeight As Double

    Public rowsdown As Integer
    Public rowswidth As Integer


    Public rowsdownScrubber As Integer
    Public rowswidthScrubber As Integer
    ''' <summary>
    ''' Cell counts along the back panel; resizepanel and UserAddHuman divide by them, and because /
    ''' on an Integer gives a Double, a value of 0 yields Infinity rather than an exception.
    ''' </summary>
    Public backlength As Integer
    Public backwidth As Integer
    ''' <summary>
    ''' Pixel-per-unit scales written by resizepanel: the panel pair compares panelVisual with the
    ''' border-corrected room, the room pair compares PanelBack with the raw room size.
    ''' </summary>
    Public panelheightratio As Single
    Public panelwidthratio As Single
    Public roomwidthratio As Single
    Public roomlengthratio As Single
    Public roomlengthactual As Double
    Public roomwidthactual As Double
    ''' <summary>
    ''' Reads the main room (section 1) and the main scrubber (section 3) and refreshes the ratio
    ''' fields; it changes nothing when RefugeUserInputcls is Nothing and needs at least four
    ''' sections.
    ''' </summary>
    Sub resizepanel(panelVisual As Panel, PanelBack As Panel)

        'Calculation for scalar

        If IsNothing(RefugeUserInputcls) Then Return
        Dim highestMeasurement As Double
        'the measurement ratios  are seperate between scrubber and humans
        Dim RA As ClsRefugeUserInput.Sections
        Dim Outside As ClsRefugeUserInput.Sections
        Dim mainScrubber As ClsRefugeUserInput.Sections

        RA = RefugeUserInputcls.InitSectionslist.Item(1)
        Dim RAroomlength As Double = RA.questions(1).Result
        Dim RAroomwidth As Double = RA.questions(0).Result

        Outside = RefugeUserInputcls.InitSectionslist.Item(2)

        mainScrubber = RefugeUserInputcls.InitSectionslist.Item(3)

        Dim purgingroomlength As Double = mainScrubber.questions(0).Result
        Dim purgingroomwidth As Double = mainScrubber.questions(1).Result
        ' Fixed at 0, so it never wins the maximum but pulls smallestMeasurement down to 0 or
        ' below.
        Dim outsidewidth As Double = 0
        Dim smallestMeasurement As Double

        ' Each CStr result is converted back to a number for the comparison with 0, so this branch
        ' runs when both scrubber sizes are zero; the main room sizes are not checked and are
        ' still used below.
        If CStr(outsidewidth) = 0 And CStr(purgingroomlength) = 0 And CStr(purgingroomwidth) = 0 Then
            highestMeasurement = 1
            smallestMeasurement = 1

            MsgBox("No Values inserted yet, please insert these into Main Shelter and Main Scrubber rooms")
            highestMeasurement = 1


        Else

            ' Example: room 10 by 6 and scrubber 4 by 3 give highestMeasurement 10 and, because
            ' outsidewidth is 0, smallestMeasurement 0, so scalabledimension is 10.
            highestMeasurement = Max(RAroomlength, RAroomwidth)
            highestMeasurement = Max(highestMeasurement, outsidewidth)
            highestMeasurement = Max(highestMeasurement, purgingroomlength)
            highestMeasurement = Max(highestMeasurement, purgingroomwidth)
            smallestMeasurement = Min(RAroomlength, RAroomwidth)
            smallestMeasurement = Min(smallestMeasurement, outsidewidth)
            smallestMeasurement = Min(smallestMeasurement, purgingroomlength)
            smallestMeasurement = Min(smallestMeasurement, purgingroomwidth)
        End If
        'scalabledimension = max - min
        Dim scalabledimension As Double = highestMeasurement - smallestMeasurement
        'this is about translating into the pixels here
        Dim humanlength As Double
        Dim humanwidth As Double

        Dim scrublength As Double
        Dim scrubwidth As Double
        Dim backwidthCorrected_Length As Double
        Dim backlengthCorrected_Width As Double


        Dim Backcontainer As Panel = PanelBack

        Dim humancontainer As Panel = panelVisual

        'NOT IN pixels but in real life units
        humanlength = RAroomlength - (2 / backlength) 'so that the rightmost aspect of the room is actually 0.
        humanwidth = RAroomwidth - (2 / backwidth) 'minus 1 because border
        scrublength = mainScrubber.questions(0).Result
        scrubwidth = mainScrubber.questions(1).Result

        ' The text from ToString is implicitly converted back to a number, so each count
        ' multiplies the other axis's corrected size: with the example values 4 * 5.75 = 23 and 8
        ' * 9.5 = 76.
        backwidthCorrected_Length = backlength.ToString * humanwidth ' no divide by 2 on left size
        backlengthCorrected_Width = backwidth.ToString * humanlength

        'Gets the ratio values between each panel
        panelheightratio = CSng(humancontainer.Height) / CSng(backlengthCorrected_Width)

        panelwidthratio = CSng(humancontainer.Width) / CSng(backwidthCorrected_Length)

        ' Example: a 400-pixel PanelBack over a 6-unit room gives about 66.67 pixels per unit, so
        ' roomwidthactual below is 6 * 66.67 / 2 = 200, half the panel width.
        roomwidthratio = CSng(Backcontainer.Width) / CSng(RAroomwidth)

        roomlengthratio = CSng(Backcontainer.Height) / CSng(RAroomlength)
        '   translate here  to actual pixel
        roomwidthactual = RAroomwidth * roomwidthratio / 2
        roomlengthactual = RAroomlength * roomlengthratio / 2



    End Sub
    ''' <summary>
    ''' Fetches section index 5 into a local and changes no field, so InitSectionslist needs at
    ''' least six entries when this runs.
    ''' </summary>
    Public Sub arrangeScrubberData()
        'from the generic form list
        If IsNothing(RefugeUserInputcls) Then Return
        Dim linesplit() As String 'This variable stores the current line read from Userdialogue List (generic form)


        Dim inputparameters As ClsRefugeUserInput.Sections
        inputparameters = RefugeUserInputcls.InitSectionslist(5)

    End Sub
    ''' <summary>
    ''' Refreshes the ratio fields through resizepanel, then reads section 1 with no Nothing check,
    ''' so RefugeUserInputcls must already be set; the per-person and panel sizes stay local.
    ''' </summary>
    Sub UserAddHuman(PanelVisual As Panel, PanelBack As Panel)

        Dim width As Double
        Dim length As Double
        Dim personlength As Double
        Dim personwidth As Double
        Dim panelwidth As Double
        Dim panellength As Double
        Dim RAarea As ClsRefugeUserInput.Sections
        Dim borderthickness As Double


        resizepanel(PanelVisual, PanelBack)
        RAarea = RefugeUserInputcls.InitSectionslist.Item(1)

        length = RAarea.questions(0).Result
        width = RAarea.questions(1).Result


        ' Example: a length of 10 over backlength 4 gives 2.5 units per person cell.
        personlength = length / backlength
        personwidth = width / backwidth
        panelwidth = PanelBack.Width
        panellength = PanelBack.Height

    End Sub

    ''' <summary>
    ''' Has no body, so it returns Nothing.
    ''' </summary>
    Private Function GetPanelRegion(panel As Windows.Forms.Panel) As System.Drawing.Region


    End Function


    ''' <summary>
    ''' Returns the formula below from the two section 1 answers, or -1 when anything after On Error
    ''' fails, such as RefugeUserInputcls being Nothing or an answer CDbl cannot convert.
    ''' </summary>
    Public Function GetDiameter() As Double
        Dim p1 As Double
        Dim p2 As Double


        On Error GoTo GETDIAMETER_ERR

        p1 = CDbl(RefugeUserInputcls.InitSectionslist.Item(1).questions(0).Result)
        p2 = CDbl(RefugeUserInputcls.InitSectionslist.Item(1).questions(1).Result)


        ' Example: p1 = 10 and p2 = 6 give 60 / 1.5708 = 38.197, square root 6.180, times 1.128 =
        ' 6.97; a negative product makes Sqrt return NaN, which is returned instead of -1.
        GetDiameter = 1.128 * Sqrt(p1 * p2 / (2 * Atan(1))) 'takes value of 'Atn(1)' (i.e. ~= 0.7854) and multiplies it by 2, then divides P1 x P2 by that, with the resulting value being the argument for Sqr
        Exit Function

GETDIAMETER_ERR:
        GetDiameter = -1.0#
    End Function


    Sub ResetScrubbers(panelVisual As Panel, PanelBack As Panel)

    End Sub
    ''' <summary>
    ''' Only delegates to DrawPeople, which has no drawing statements.
    ''' </summary>
    Public Sub autoarrangeobjects(panelVisual As Panel, PanelBack As Panel)
        DrawPeople(panelVisual, PanelBack)
    End Sub
    Public Sub DrawPeople(panelVisual As Panel, PanelBack As Panel)
        If IsNothing(RefugeUserInputcls) Then Return

        'rectangle x and y are in pixels.
    End Sub

    Public Sub DrawScrubbers(panelVisual As Panel, PanelBack As Panel)
        If IsNothing(RefugeUserInputcls) Then Return
        'Currently not connected to anything as not needed anymore.

    End Sub

    ''' <summary>
    ''' During a left-button drag, hit-tests the cursor and, for a People or Scrubber, marks it
    ''' selected and puts it in MoveMouseDown mode; returns at once when RefugeUserInputcls is
    ''' Nothing.
    ''' </summary>
    Public Sub GraphicalDisplayPeopleScrub_MouseMove(sender As Object, e As MouseEventArgs)
        If IsNothing(RefugeUserInputcls) Then Return
        'Set Current Object as already picked up and magnify based on old screens top left corner
        If e.Button = MouseButtons.Left Then
            Dim O = MdiParents.ObjectatLocation(e.Location, False, True, False, True, False, False, False, False, True)
            If TypeOf O Is People Then
                O.Selected = True
                O.BackFromString = False
                Dim ratio = MdiParents.ActiveMdiChild.ZoomLevel
                Dim originalscreen = MdiParents.ActiveMdiChild.GetScreen

                O.SetActionMode(MType_Action.MoveMouseDown)


                Dim virtuallocation = sender.pointtovirtual(e.Location)
                Dim currentscreen = MdiParents.ActiveMdiChild.GetScreen

                ' The screen offset between the reads before and after SetActionMode is divided by
                ' the zoom over 100; at zoom 200 a 50-pixel shift moves the action point by 25.
                Dim diffx = currentscreen.Left - originalscreen.Left
                Dim diffy = currentscreen.top - originalscreen.top
                O.ActionX = O.ActionX + (diffx) / (ratio / 100)
                O.ActionY = O.ActionY + (diffy) / (ratio / 100)

            ElseIf TypeOf O Is Scrubber Then
                O.Selected = True
                O.BackFromString = False
                Dim ratio = MdiParents.ActiveMdiChild.ZoomLevel
                Dim originalscreen = MdiParents.ActiveMdiChild.GetScreen

                O.SetActionMode(MType_Action.MoveMouseDown)


                Dim virtuallocation = sender.pointtovirtual(e.Location)
                Dim currentscreen = MdiParents.ActiveMdiChild.GetScreen

                Dim diffx = currentscreen.Left - originalscreen.Left
                Dim diffy = currentscreen.top - originalscreen.top
                O.ActionX = O.ActionX + (diffx) / (ratio / 100)
                O.ActionY = O.ActionY + (diffy) / (ratio / 100)

            End If
        End If
    End Sub

    Public Sub GraphicalDisplayPeopleScrub_Mousedown(sender As Object, e As MouseEventArgs)
        'Do Nothing just catches if click on object.
    End Sub

    ''' <summary>
    ''' Ends a drag for the People or Scrubber under the cursor, for any button, by clearing
    ''' Selected and setting action mode None; the positions read afterwards stay in locals.
    ''' </summary>
    Public Sub GraphicalDisplayPeopleScrub_Mouseup(sender As Object, e As MouseEventArgs)
        Dim O = MdiParents.ObjectatLocation(e.Location, False, True, False, True, False, False, False, False, True) 'allow moving of drawn people and scrubbers
        If TypeOf O Is People Then
            Dim personpositionX As Double
            Dim personpositionY As Double
            O.Selected = False
            O.BackFromString = False
            O.SetActionMode(MType_Action.None)
            personpositionX = O.ActionX
            personpositionY = O.ActionY
        ElseIf TypeOf O Is Scrubber Then
            Dim ScrubberpositionX As Double
            Dim ScrubberpositionY As Double
            O.Selected = False
            O.BackFromString = False
            O.SetActionMode(MType_Action.None)
            ScrubberpositionX = O.ActionX
            ScrubberpositionY = O.ActionY
        End If
    End Sub

    ''' <summary>
    ''' A left click on a People or Scrubber sets the zoom to 255 / size, anchored 100 pixels right
    ''' of the screen's left edge, then draws that object's hint.
    ''' </summary>
    Public Sub GraphicalDisplayPeople_Mousedown(sender As Object, e As MouseEventArgs)
        'creates new humans

        If e.Button = MouseButtons.Left Then
            Dim o = MdiParents.ObjectatLocation(e.Location, False, True, False, True, False, False, False, False, True) 'object identifier
            If TypeOf o Is People Then

                Dim screen = MdiParents.ActiveMdiChild.GetScreen
                'close previous hint
                Dim lastzoom = MdiParents.ActiveMdiChild.ZoomLevel

                ' Example: size 5 gives zoom 51 and size 2.5 gives 102, so larger objects get a
                ' lower zoom.
                Dim newzoom = 255 / o.size
                screen.ZoomScreen(lastzoom, newzoom, screen.Left + 100, screen.Top)

                MdiParents.ActiveMdiChild.DrawHints(o.GetOverhint)
            ElseIf TypeOf o Is Scrubber Then

                Dim screen = MdiParents.ActiveMdiChild.GetScreen
                'close previous hint
                Dim lastzoom = MdiParents.ActiveMdiChild.ZoomLevel

                Dim newzoom = 255 / o.size
                screen.ZoomScreen(lastzoom, newzoom, screen.Left + 100, screen.Top)

                MdiParents.ActiveMdiChild.DrawHints(o.GetOverhint)


            End If
        End If
    End Sub

    ''' <summary>
    ''' Right-button release on a People or Scrubber hides it and flags it selected and removing
    ''' before the late-bound remove on sender runs; other buttons only hit-test.
    ''' </summary>
    Public Sub GraphicalDisplayPeople_Mouseup(sender As Object, e As MouseEventArgs)

        If e.Button = MouseButtons.Right Then 'remove selected person if boundingbox of selected object covers current mouse location. and remove from saved lists.

            Dim O = MdiParents.ObjectatLocation(e.Location, False, True, False, True, False, False, False, False, True)
            If TypeOf O Is People Then
                O.Displayed = False
                O.Selected = True
                O.BackFromString = False
                O.Removing = True
                sender.remove()
            ElseIf TypeOf O Is Scrubber Then
                O.Displayed = False
                O.Selected = True
                O.BackFromString = False
                O.Removing = True
                sender.remove()
            End If
        Else
            Dim o = MdiParents.ObjectatLocation(e.Location, False, True, False, True, False, False, False, False, True) 'object identifier
            If TypeOf o Is People Then
                Dim personpositionX As Double
                Dim personpositionY As Double


            ElseIf TypeOf o Is Scrubber Then
                Dim ScrubberpositionX As Double
                Dim ScrubberpositionY As Double


            End If
        End If
    End Sub

    ''' <summary>
    ''' Same drag scaling as GraphicalDisplayPeopleScrub_MouseMove, but for People only and without
    ''' the RefugeUserInputcls guard.
    ''' </summary>
    Public Sub GraphicalDisplayPeople_MouseMove(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            Dim O = MdiParents.ObjectatLocation(e.Location, False, True, False, True, False, False, False, False, True) 'object identifier
            If TypeOf O Is People Then
                O.Selected = True
                O.BackFromString = False
                Dim ratio = MdiParents.ActiveMdiChild.ZoomLevel
                Dim originalscreen = MdiParents.ActiveMdiChild.GetScreen

                O.SetActionMode(MType_Action.MoveMouseDown)


                Dim virtuallocation = sender.pointtovirtual(e.Location)
                Dim currentscreen = MdiParents.ActiveMdiChild.GetScreen

                Dim diffx = currentscreen.Left - originalscreen.Left
                Dim diffy = currentscreen.top - originalscreen.top
                O.ActionX = O.ActionX + (diffx) / (ratio / 100)
                O.ActionY = O.ActionY + (diffy) / (ratio / 100)

            End If
        End If


    End Sub

    Public Sub CalculateBoundingBoxesRatios(panelVisual As Panel, PanelBack As Panel)

    End Sub

End Class

''' <summary>
''' Holds a box size, its people and a containing rectangle; members with no body return default
''' values, an all-zero PointF or Rectangle.
''' </summary>
Public Class RABox
    Public Width As Single
    Public Height As Single
    Public Peoples As List(Of People)
    Public Function UpdateScreenPosition(personID As Integer, screenposition As Point) As PointF
        'return to move screen

    End Function
    ''' <summary>
    ''' Default property, so a box can be indexed as box(personID); with no Get body it yields an
    ''' empty Rectangle.
    ''' </summary>
    Default Public ReadOnly Property GetPeoplePosition(ByVal personID As Integer) As Rectangle
        Get

        End Get
    End Property
    Public ContainingRegion As Rectangle
    Public ReadOnly Property GetDrawingBox As Rectangle
        Get
            Return New Rectangle

        End Get
    End Property
End Class
''' <summary>
''' A person's real-world position and size; size is the divisor for the zoom chosen when a person
''' is clicked.
''' </summary>
Public Class People
    Public positionReal As PointF
    Public size As Single
End Class

