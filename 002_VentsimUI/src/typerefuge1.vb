Imports NLog
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Layout state for the occupant and scrubber panels: grid row counts, panel and room ratios, and
''' sizes.
''' </summary>
Public Class typerefuge1
    Public saveloadcls As SaveLoadClassRefuge
    Public RefugeUserInputcls As ClsRefugeUserInput
    Public SectionList As List(Of ClsRefugeUserInput.Sections)
    Public SaveLoad As SaveLoadClassRefuge.SaveLoadStructure
    Public boundingboxWidth As Double
    Public boundingboxHeight As Double
    Public rowsdown As Integer
    Public rowswidth As Integer
    Public rowsdownScrubber As Integer
    Public rowswidthScrubber As Integer
    Public backlength As Integer
    Public backwidth As Integer
    Public panelheightratio As Single
    Public panelwidthratio As Single
    Public roomwidthratio As Single
    Public roomlengthratio As Single
    Public roomlengthactual As Double
    Public roomwidthactual As Double

    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()
    Private ReadOnly myparent As frmRefugeMF
    Public Sub New()


    End Sub
    ''' <summary>
    ''' changes the size of the panel. eithe the size of the panel is increased 20 percent or a new panel is created where custom people are added by the user
    ''' then, every 20 percent is added onto the custum size. therefore, the custom size is no longer respresents the panel
    ''' if the doc is pressed then it flips back before saving the work. this code is adressed by the comment below
    ''' </summary>
    ''' <param name="panelVisual"></param>
    ''' <param name="PanelBack"></param>
    ''' <remarks></remarks>
    Public Sub resizepanel(panelVisual As Panel, PanelBack As Panel)

        ' Width follows peoplepanelresident and height follows peoplepanelbackground. The ratios
        ' and the panel size are scaled by the same factors so they stay in step.
        Dim changeratio = myparent.Configfile.peoplepanelresident
        Dim changeratio1 = myparent.Configfile.peoplepanelbackground
        ' Scaling compounds: two calls with a factor of 1.2 leave the ratio at 1.44 times its
        ' start.
        panelwidthratio *= changeratio
        panelheightratio *= changeratio1

        PanelWidth *= changeratio
        Panelheight *= changeratio1

    End Sub

    Public Sub arrangeScrubberData()

    End Sub
    ''' <summary>
    ''' adds a human if a human is being added. allows bitmaps to  be drawn according the size of the rectangle
    ''' </summary>
    ''' <param name="PanelVisual"></param>
    ''' <remarks></remarks>
    Public Sub UserAddHuman(PanelVisual As Panel, PanelBack As Panel)

        ' Every added occupant grows the panel once more.
        resizepanel(PanelVisual, PanelBack)


    End Sub

    ''' <summary>
    ''' The region is an ellipse from the origin spanning rowswidthScrubber by rowsdownScrubber,
    ''' whatever panel is passed.
    ''' </summary>
    Private Function CreatePanelRegion(panel As Panel) As System.Drawing.Region

        Dim rowswidthPeoplepanel = rowswidthScrubber
        Dim rowsdownPeoplePanel = rowsdownScrubber

        logger.Info("Region Code should be cleared, otherwise band aid fix is here for blue square artifact")
        ' GraphicsPath must exist on entry, since Dispose is called on it directly; this releases
        ' the old path before it is replaced.
        GraphicsPath.Dispose()
        GraphicsPath = Nothing

        GraphicsPath = New Drawing2D.GraphicsPath

        GraphicsPath.AddEllipse(0, 0, rowswidthPeoplepanel, rowsdownPeoplePanel)


        ' Region is disposable, and the caller owns the returned one.
        Dim region As Region = New Region(GraphicsPath)



        Return region

    End Function

    ''' <summary>
    ''' Three rows are held back for the ellipse: a height of 300 with 13 rows gives 300 / 10 = 30.
    ''' Rows must exceed 3 for a positive diameter.
    ''' </summary>
    Public Function GetDiameter() As Double
        Dim rowsdownPeoplePanel = rowsdownScrubber

        'dlu = 6025 (allowing for three rows to be added for the ellipse size)
        Dim diameter As Double = (Panelheight / (rowsdownPeoplePanel - 3))

        Return diameter

    End Function
    ''' <summary>
    ''' The list gets room for one rectangle per grid cell but starts empty; capacity is not count.
    ''' </summary>
    Public Sub autoarrangeobjects(panelVisual As Panel, PanelBack As Panel)

        'same as arrange scrubber data except we do it for the people
        rectanglesList = New List(Of Rectangle)(rowswidthScrubber * rowsdownScrubber)

    End Sub

    Public Sub GraphicalDisplayPeopleScrub_MouseMove(sender As Object, e As MouseEventArgs)

    End Sub


    Public Sub GraphicalDisplayPeopleScrub_Mousedown(sender As Object, e As MouseEventArgs)

    End Sub

    Public Sub GraphicalDisplayPeopleScrub_Mouseup(sender As Object, e As MouseEventArgs)

    End Sub
    ''' <summary>
    ''' Drawing rectangles to represent characters
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub GraphicalDisplayPeople_Mousedown(sender As Object, e As MouseEventArgs)

    End Sub


    Public Sub GraphicalDisplayPeople_Mouseup(sender As Object, e As MouseEventArgs)

    End Sub

    Public Sub GraphicalDisplayPeople_MouseMove(sender As Object, e As MouseEventArgs)


    End Sub
    Public Sub CalculateBoundingBoxesRatios(panelVisual As Panel, PanelBack As Panel)


    End Sub

End Class
