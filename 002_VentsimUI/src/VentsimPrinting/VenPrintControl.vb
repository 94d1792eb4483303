Imports VentsimUI
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Global.VentsimPrinting
    ''' <summary>
    ''' Draws pages of a view onto a printer through a PrintDocument.
    ''' </summary>
    Friend Class VenPrintControl
        Inherits UserControl


        ' Raised when the page zoom's value changes.

        Public Event ZoomChanged As EventHandler


        ' Raised when the observed PrintDocument changes.

        Public Event DocumentChanged As EventHandler


        ' Raised when the observed PrintDocument begins printing.

        Public Event BeginPrint As EventHandler

        Private SelectionBrush As Brush
        Private m_CursorFramePosition As Boolean
        Private m_DocumentToPrint As System.Drawing.Printing.PrintDocument
        Private m_PagePositionF As PointF
        Private m_PageInfo As VyySADqsX7yxJ3ZWxm.Sn8vuVACX28QukxvcT
        Private m_cursorPosition As Point

        Private m_ControlMoving As Boolean


        Private m_LastFramePosition As Integer
        Private m_LastFrameFile As Double
        Private m_ScalingMode As GWankEyMEq7qBnwadH.oCnFjH5swXGp2unJS9

        ' Create a new VenControl.

        Public Sub New()

            MyBase.New()

            ' Initialize is public, so calling it again resets ScalingMode to None.
            Initialize()
        End Sub

        ' Initialize the VenControl.

        Public Sub Initialize()
            m_ScalingMode = GWankEyMEq7qBnwadH.oCnFjH5swXGp2unJS9.None
        End Sub

        Private Sub m_DocumentToPrint_BeginPrint(ByVal sender As Object, ByVal ev As PrintEventArgs)

        End Sub

        Private Sub m_DocumentToPrint_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
            Dim myGraphic As Graphics
            myGraphic = ev.Graphics
            ' Creates a Graphics object to the drawing surface.
            Dim printImg As Image
            ' Display units on a printer are 1/100 inch, so the source rectangle is measured in
            ' hundredths of an inch.
            myGraphic.PageUnit = GraphicsUnit.Display
            Dim SourceRect As Rectangle
            printImg = GetPageToDrawImage()

            ' When no image comes back, SourceRect stays an empty rectangle and nothing is drawn.
            ' HasMorePages stays False, so printing stops after this page.
            If printImg IsNot Nothing Then
                ' Draws the image.
                SourceRect = GetPageToDrawRectangle(printImg)
            End If

            If printImg IsNot Nothing Then draw_image(myGraphic, printImg, SourceRect)

            Return
        End Sub
        ''' <summary>
        ''' Prints the pages from newPage to lastPage of the parent's page info.
        ''' </summary>
        Friend Class PagePrintDocument
            Inherits PrintDocument
            Private _page As Integer
            Private _view As VyySADqsX7yxJ3ZWxm.Sn8vuVACX28QukxvcT
            Private _startPage As Integer
            Private _endPage As Integer
            Public Sub New(ByVal parent As VenPrintControl, ByVal newPage As Integer, ByVal lastPage As Integer)
                MyBase.New()
                ' _view keeps whatever PageInfo returned at construction; a later value from the
                ' parent is not picked up.
                Me._view = parent.PageInfo
                Me._startPage = newPage
                Me._endPage = lastPage

                ' With OriginAtMargins set, drawing coordinates start at the top-left margin, not
                ' the paper edge.
                Me.OriginAtMargins = True
            End Sub

            Protected Overrides Sub OnBeginPrint(ByVal e As System.Drawing.Printing.PrintEventArgs)

                ' Get the current page.
                Me._page = Me._startPage

            End Sub

            ''' <summary>
            ''' HasMorePages is never set here, so each print run ends after one page.
            ''' </summary>
            Protected Overrides Sub OnPrintPage(ByVal e As System.Drawing.Printing.PrintPageEventArgs)


            End Sub
        End Class

        ''' <summary>
        ''' With no argument, page is 0.
        ''' </summary>
        Private Function GetPageToDrawImage(Optional page As Integer = 0) As Image
            Return Nothing
        End Function


        ' Returns the rectangle to draw the current page into

        Private Function GetPageToDrawRectangle(ByVal printImg As Image) As Rectangle

            Return Nothing
        End Function


        Private Function GetPageSize(ByVal printImg As Image) As Size

            Return Nothing
        End Function


        ' Handles key press events that are otherwise not processed.

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean

            ' Returning True for every key sends arrows and Tab to OnKeyDown instead of focus
            ' navigation.
            Return True


        End Function

        ' Handles key presses.

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)

            Return

        End Sub

        ' Handles mouse-down events.

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)

        End Sub


        ' Handles mouse-move events.

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)

            ' The base call keeps the MouseMove event raised for subscribers.
            MyBase.OnMouseMove(e)


        End Sub


        ' Handles the mouse-up event.

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)

        End Sub


        ' Handles lost-mouse-capture events.

        Protected Sub OnLostMouseCapture(ByVal e As EventArgs)

        End Sub


        ' Paints the VenControl.

        Protected Overrides Overloads Sub OnPaint(ByVal e As PaintEventArgs)

        End Sub


        ' Paints the background.

        Protected Overrides Overloads Sub OnPaintBackground(ByVal e As PaintEventArgs)

            ' The base call fills the background with BackColor.
            MyBase.OnPaintBackground(e)

        End Sub


        ' Handles the change of size.

        Protected Overrides Overloads Sub OnSizeChanged(ByVal e As EventArgs)

            ' The base call raises SizeChanged for docking and layout.
            MyBase.OnSizeChanged(e)

        End Sub


        ' Updates the control when the zoom has changed.

        Protected Sub OnZoomChanged(ByVal e As EventArgs)

        End Sub


        ' Updates the control when a new document has been assigned.

        Protected Sub OnDocumentChanged(ByVal e As EventArgs)

        End Sub


        Public Sub BeginChanges()

        End Sub

        Public Sub EndChanges()
        End Sub

        Private Sub draw_image(ByVal g As Graphics, ByVal img As Image, ByVal r As Rectangle)

            ' Draw the image.
        End Sub
        Private Sub InvalidateView(ByVal moved As Boolean)
            ' Repaints the whole client area whatever the value of moved.
            Me.Invalidate()
        End Sub
        Private Sub ReValueCurrentPageChange()
            Me.m_CursorFramePosition = True

        End Sub
        Private Sub RescaleView()
            ' Both methods give the same result, since this one only forwards.
            Legacy_RescaleView()
        End Sub

        Private Sub Legacy_RescaleView()
        End Sub

        ''' <summary>
        ''' DefaultValue only stops the designer from serializing AppWorkspace; it does not set the
        ''' colour.
        ''' </summary>
        <DefaultValue(GetType(Color), "AppWorkspace")>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(ByVal value As Color)

                MyBase.BackColor = value

            End Set
        End Property


        ' Gets or sets the PrintDocument to preview and print.

        Public Property Document() As PrintDocument

        ' Indicates whether the value of the object's Visible property persists to its associated form file.

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)>
        Public ReadOnly Property ShouldSerializeVisible() As Boolean
            Get
                Return True
            End Get
        End Property


        ' Gets a value that always returns zero.

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)>
        Public ReadOnly Property Panning() As Int32
            Get
                Return 0
            End Get
        End Property


        ''' <summary>
        ''' Hidden from the property grid; read through code only.
        ''' </summary>
        <Browsable(False)>
        Public ReadOnly Property PageInfo As VyySADqsX7yxJ3ZWxm.Sn8vuVACX28QukxvcT
            Get
                Return Nothing
            End Get
        End Property

        ' Gets or sets the starting page of the printed VenControl.


        <Browsable(False)>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property StartPage As Integer
            Get
                Return 0
            End Get
            Set(ByVal value As Integer)

            End Set
        End Property


        ' Gets or sets a value that always returns zero

        <Browsable(False)>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Zoom As Double
            Get
                Return 0
            End Get
            Set(ByVal value As Double)

            End Set
        End Property


        ''' <summary>
        ''' DefaultValue marks Auto as the value the designer skips, while Initialize starts the
        ''' field at None.
        ''' </summary>
        <DefaultValue(GWankEyMEq7qBnwadH.oCnFjH5swXGp2unJS9.Auto)>
        Public Property ScalingMode As GWankEyMEq7qBnwadH.oCnFjH5swXGp2unJS9

    End Class
End Namespace
