' Shows a print document in the preview control, with toolbar buttons for paging, zoom, page
' setup, printing and print options. Assigning Document hooks BeginPrint and EndPrint.
' OnBeginPrint copies the toolbar's checked states into WireView flags at the start of each pass,
' and OnEndPrint clears wire mode. The state field drives a capture-and-restore of
' Documents.Highlights.PrintFormTop: the setter saves it only while state is 0, OnBeginPrint sets
' state to 1, and OnEndPrint sets it back to 0 and writes the saved point back. Option buttons
' call InvalidatePreview, so the preview is redrawn with their new values.
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports NLog

Public Class CustomPrintPreviewDialog

    Private Shared ReadOnly logger As Logger = LogManager.GetCurrentClassLogger()
    Public EnableMetric As Boolean

    Public printingType As typePrintingType
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Previews parentForm as it shows on screen, drawn as one page scaled into the margins.
    ''' </summary>
    Public Sub New(parentForm As Control)
        InitializeComponent()
        ' The page is drawn again each time PrintPage fires, so it shows the control as it looks
        ' at render time, not as it looked when the dialog was built.
        Dim page As New PrintDocument()
        AddHandler page.PrintPage, Sub(sender, e)
                                       Using image As New Bitmap(parentForm.ClientSize.Width, parentForm.ClientSize.Height)
                                           DrawWithChildren(parentForm, image, Point.Empty)
                                           ' Fits the whole image inside the margins and keeps its
                                           ' aspect ratio by taking the smaller of the two ratios.
                                           ' For example, 650x900 margins and a 1300x600 image
                                           ' give min(0.5, 1.5) = 0.5, so the image is drawn at
                                           ' 650x300 from the top-left margin corner.
                                           Dim scale As Single = Math.Min(e.MarginBounds.Width / image.Width, e.MarginBounds.Height / image.Height)
                                           e.Graphics.DrawImage(image, e.MarginBounds.X, e.MarginBounds.Y, image.Width * scale, image.Height * scale)
                                       End Using
                                   End Sub
        ' This goes through the Document setter, so this one-page document also gets the
        ' BeginPrint/EndPrint handlers that set the WireView flags.
        Document = page
    End Sub

    ''' <summary>
    ''' Draws control at origin on image, then its visible children over it, back to front (Mono's
    ''' DrawToBitmap draws the control alone). Each is drawn into a bitmap of its own, laid at its
    ''' place: under Mono a tool strip drawn at a place other than (0,0) leaves no pixels there.
    ''' </summary>
    Private Shared Sub DrawWithChildren(control As Control, image As Bitmap, origin As Point)
        ' Each control is drawn into a bitmap of its own size. That bitmap is then copied unscaled
        ' onto the shared image at the control's offset.
        Using own As New Bitmap(control.Width, control.Height), canvas As Graphics = Graphics.FromImage(image)
            control.DrawToBitmap(own, New Rectangle(Point.Empty, control.Size))
            canvas.DrawImageUnscaled(own, origin)
        End Using
        ' Index 0 in Controls is the front of the z-order. Walking from the last index down to 0
        ' paints the front-most child last, so it ends up on top.
        For index As Integer = control.Controls.Count - 1 To 0 Step -1
            Dim child As Control = control.Controls(index)
            ' Offsets add up down the tree. A panel at (10,20) holding a button at (5,5) puts the
            ' button at (15,25) in the image. Hidden children, and everything under them, are
            ' skipped.
            If child.Visible Then DrawWithChildren(child, image, origin + New Size(child.Location))
        Next
    End Sub

    Protected Overrides Sub OnFormClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' setting the document property to null will prevent disposal of 
        ' the private reference, which causes AccessViolations
        _preview.Document = Nothing
        MyBase.OnFormClosing(e)
    End Sub

    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        ' First render once the window is visible; the render counts the pages the label shows.
        _preview.InvalidatePreview()
        _lblPageCount.Text = "of " & _preview.PageCount
    End Sub

    Private _document As PrintDocument

    ''' <summary>
    ''' Setting this property also hooks the document's print events. A print pass then runs in this
    ''' order: the setter, OnBeginPrint, the pages, and finally OnEndPrint.
    ''' </summary>
    Public Property Document() As PrintDocument
        Get
            Return _document
        End Get
        Set(ByVal value As PrintDocument)

            ' state is 1 only between OnBeginPrint and OnEndPrint. So the point is taken only when
            ' no pass is running, and OnEndPrint writes it back later.
            If state = 0 Then
                printformtop = New System.Drawing.Point(Documents.Highlights.PrintFormTop.X, Documents.Highlights.PrintFormTop.Y)
            End If

            _document = value

            AddHandler _document.BeginPrint, New PrintEventHandler(AddressOf OnBeginPrint)
            AddHandler _document.EndPrint, New PrintEventHandler(AddressOf OnEndPrint)

            ' The preview control gets the same instance. The print and page-setup dialogs later
            ' read it back from _preview.Document.
            _preview.Document = _document


        End Set
    End Property

    Private Sub _btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnPrint.Click

        ' The dialog is created once and reused. Before each showing it is pointed at the
        ' preview's current document, and the preview is redrawn only when the user confirms.
        If WinPrintDialog Is Nothing Then WinPrintDialog = New PrintPreviewDialog(ThisDrawing.DrawingControl)
        WinPrintDialog.Document = _preview.Document

        If WinPrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            _preview.InvalidatePreview()
        End If

    End Sub

    Private Sub _btnPageSetup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnPageSetup.Click

        ' Created once and reused, like the print dialog. On OK the preview is redrawn, so margin
        ' or paper changes show up right away.
        If WinPageSetupDialog Is Nothing Then WinPageSetupDialog = New PageSetupDialog

        WinPageSetupDialog.Document = _preview.Document

        If WinPageSetupDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            _preview.InvalidatePreview()
        End If
    End Sub

    Private Sub _itemActualSize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _itemActualSize.Click
        _preview.Zoom = 1
    End Sub

    Private Sub _itemFullPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _itemFullPage.Click

        _preview.ViewMode = ViewMode.SinglePage
    End Sub

    Private Sub _itemPageWidth_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _itemPageWidth.Click

        _preview.ViewMode = ViewMode.SinglePage
    End Sub

    Private Sub _itemTwoPages_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _itemTwoPages.Click

        _preview.Columns = 2
    End Sub

    Private Sub _item500_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _item500.Click

        _preview.Zoom = 5
    End Sub

    Private Sub _item200_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _item200.Click

        _preview.Zoom = 2
    End Sub

    Private Sub _item150_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _item150.Click

        _preview.Zoom = 1.5
    End Sub

    Private Sub _item100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _item100.Click

        _preview.Zoom = 1
    End Sub

    Private Sub _item75_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _item75.Click

        _preview.Zoom = 0.75
    End Sub

    Private Sub _item50_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _item50.Click

        _preview.Zoom = 0.5
    End Sub

    Private Sub _item25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _item25.Click

        _preview.Zoom = 0.25
    End Sub

    Private Sub _item10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _item10.Click

        _preview.Zoom = 0.1
    End Sub

    ''' <summary>
    ''' Makes the zoom drop-down act like a radio group by unchecking every other item. Checking the
    ''' clicked item is left to the item itself. Every drop-down item must be a ToolStripMenuItem,
    ''' because the For Each casts each one.
    ''' </summary>
    Private Sub _btnZoom_ButtonClick(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles _btnZoom.DropDownItemClicked

        Dim item As ToolStripItem = e.ClickedItem
        Dim parent As ToolStripSplitButton = DirectCast(sender, ToolStripSplitButton)

        For Each mi As ToolStripMenuItem In parent.DropDownItems

            If mi IsNot item Then
                mi.Checked = False
                mi.Invalidate()
            End If
        Next
    End Sub

    Private Sub _preview_PrintPage(ByVal sender As Object, ByVal e As PrintEventArgs)
    End Sub

    Private Sub _preview_StartPageChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _preview.StartPageChanged
        ' StartPage counts from zero and the text box counts from one, so page index 2 shows as
        ' "3".
        _txtStartPage.Text = (_preview.StartPage + 1).ToString()
    End Sub

    Private Sub _btnFirst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnFirst.Click

        _preview.StartPage = 0
    End Sub

    Private Sub _btnPrev_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnPrev.Click
        Dim page As Integer = _preview.StartPage

        ' Stops at the first page and never sets a negative StartPage.
        If page > 0 Then
            _preview.StartPage = page - 1
        End If
    End Sub

    Private Sub _txtStartPage_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles _txtStartPage.KeyPress
        ' Only digits and Backspace get through. Pasted text can still contain anything, so
        ' Validating checks the value again with TryParse.
        If Not [Char].IsDigit(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Example: with the text "3", StartPage 0 and 5 pages, 3 differs from 1, so it becomes index 2
    ''' and the preview jumps there. Text that does not parse, or a page out of range, leaves
    ''' StartPage and the text as they are.
    ''' </summary>
    Private Sub _txtStartPage_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles _txtStartPage.Validating
        Dim page As Integer
        If Not Integer.TryParse(_txtStartPage.Text, page) Then Return
        If page <> _preview.StartPage + 1 Then
            page -= 1
            If page >= 0 AndAlso page <= _preview.PageCount - 1 Then
                _preview.StartPage = page
            End If
        End If
    End Sub

    Private Sub OnDocumentChanged()
        If _document IsNot Nothing Then
            _preview.Document = _document
        End If
    End Sub
    Private Sub ResetDocument()
        _document = Nothing
    End Sub

    Private Sub _btnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnNext.Click

        Dim page As Integer = _preview.StartPage

        ' Moves forward only while the current page is before the last one, which is PageCount -
        ' 1.
        If page < _preview.PageCount - 1 Then
            _preview.StartPage = page + 1
        End If

    End Sub

    Private Sub _btnLast_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnLast.Click

        _preview.StartPage = _preview.PageCount - 1
    End Sub

    Private Sub _btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnCancel.Click

        OnCancelPrint(sender, e)


    End Sub

    Private Sub _preview_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _preview.MouseClick
        ' Clicking the preview moves the selection end of the main print dialog's page text box to
        ' the end of its text.
        Dim printDialog As dlgPrintNew = frmMain.GetPrintDialog

        printDialog.textBox_PrintPage.SelectionEnd = printDialog.textBox_PrintPage.Text.Length
    End Sub

    Private Sub _preview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _preview.Click
        LayoutClickMouse(e)
    End Sub

    Private Sub btnWireMode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnWireMode.Click
        ' The button's checked state is stored right away, and the preview is redrawn so the
        ' change shows at once.
        WireView.PrintView = btnWireMode.Checked

        _preview.InvalidatePreview()
    End Sub

    Private Sub btnBackGround_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBackGround.Click
        WireView.PrintBkg = btnBackGround.Checked

        _preview.InvalidatePreview()
    End Sub

    Private Sub OnBeginPrint(ByVal sender As Object, ByVal e As EventArgs)

        ' Marks a pass as running, so the Document setter will not take PrintFormTop again until
        ' OnEndPrint resets state.
        state = 1
        WireView.PrintView = btnWireMode.Checked
        WireView.printGridDots = btnRef.Checked
        WireView.printGridLines = btnGrid.Checked

        WireView.printTextPrintView = btnText.Checked
        WireView.printArrowPrintView = btnArrows.Checked

        ' VB ignores case, so PrintSymbolDefinitions and printSymbolDefinitions are the same
        ' member. Symbol definitions change only when the Icons button differs from that flag.
        ' Turning them on rebuilds the symbols and updates the insertions. Turning them off
        ' removes the unused definitions. The flag is then stored, so later passes with the same
        ' setting skip this work.
        If Not btnIcons.Checked = WireView.PrintSymbolDefinitions Then
            If WireView.printSymbolDefinitions = False Then
                RedefineSymbolsInSymbols()
                ThisDrawing.Database.Blocks.updateSymbolInsertionsWithUnusedSymbolsDefs()
            Else
                ThisDrawing.Database.Blocks.removeUnusedSymbolsDefs()
            End If
            WireView.printSymbolDefinitions = btnIcons.Checked
        End If

        WireView.printNodeNames = btnNodes.Checked

        WireView.printTextTransparent = btnTextTransparent.Checked

    End Sub

    ''' <summary>
    ''' Wire mode is cleared after every pass; OnBeginPrint sets it again from the Wire Mode button.
    ''' </summary>
    Private Sub OnEndPrint(ByVal sender As Object, ByVal e As EventArgs)
        ' Resets state so the next Document assignment takes PrintFormTop again.
        state = 0
        WireView.PrintView = False

        ' The saved point is written back only while WireView.PrintDialogRunning is false.
        ' Otherwise Documents.Highlights.PrintFormTop keeps whatever value the pass left in it.
        If Not WireView.PrintDialogRunning Then
            Documents.Highlights.PrintFormTop = printformtop
        End If
    End Sub


    Private Sub OnCancelPrint(ByVal sender As Object, ByVal e As EventArgs)

        Close()

    End Sub

    Private Sub btnLines_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles btnLines.DropDownItemClicked
        Dim item As ToolStripItem = e.ClickedItem
        ' btnLines is a drop-down button, while the other option buttons are
        ' ToolStripSplitButtonCheckable. Each DirectCast must match the control's real type, or it
        ' throws InvalidCastException.
        Dim parent As ToolStripDropDownButton = DirectCast(sender, ToolStripDropDownButton)

        For Each mi As ToolStripMenuItem In parent.DropDownItems

            If Not mi Is item Then
                mi.Checked = False
                mi.Invalidate()
            End If
        Next
        ' After the radio-style unchecking, the preview is redrawn so that OnBeginPrint reads the
        ' newly chosen item.
        control_ButtonClick(sender, e)
    End Sub

    Private Sub btnText_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles btnText.DropDownItemClicked
        Dim item As ToolStripItem = e.ClickedItem
        Dim parent As ToolStripSplitButtonCheckable = DirectCast(sender, ToolStripSplitButtonCheckable)

        For Each mi As ToolStripMenuItem In parent.DropDownItems

            If Not mi Is item Then
                mi.Checked = False
                mi.Invalidate()
            End If
        Next
        control_ButtonClick(sender, e)
    End Sub

    Private Sub btnArrows_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles btnArrows.DropDownItemClicked
        Dim item As ToolStripItem = e.ClickedItem
        Dim parent As ToolStripSplitButtonCheckable = DirectCast(sender, ToolStripSplitButtonCheckable)

        For Each mi As ToolStripMenuItem In parent.DropDownItems

            If Not mi Is item Then
                mi.Checked = False
                mi.Invalidate()
            End If
        Next

        control_ButtonClick(sender, e)
    End Sub

    Private Sub btnNodes_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles btnNodes.DropDownItemClicked
        Dim item As ToolStripItem = e.ClickedItem
        Dim parent As ToolStripSplitButtonCheckable = DirectCast(sender, ToolStripSplitButtonCheckable)

        For Each mi As ToolStripMenuItem In parent.DropDownItems

            If Not mi Is item Then
                mi.Checked = False
                mi.Invalidate()
            End If
        Next

        control_ButtonClick(sender, e)
    End Sub

    Private Sub btnIcons_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles btnIcons.DropDownItemClicked
        Dim item As ToolStripItem = e.ClickedItem
        Dim parent As ToolStripSplitButtonCheckable = DirectCast(sender, ToolStripSplitButtonCheckable)

        For Each mi As ToolStripMenuItem In parent.DropDownItems

            If Not mi Is item Then
                mi.Checked = False
                mi.Invalidate()
            End If
        Next

        control_ButtonClick(sender, e)
    End Sub

    ''' <summary>
    ''' Every option button and menu item listed here only triggers a redraw. Their checked states
    ''' are read in OnBeginPrint, which is where they take effect.
    ''' </summary>
    Private Sub control_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRef.Click, btnGrid.Click, _
        btnArrows.Click, btnText.Click, btnIcons.Click, btnLines.Click,
        ToolStripMenuItem5.Click, ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, ToolStripMenuItem8.Click, _
        ToolStripMenuItem9.Click, ToolStripMenuItem10.Click, ToolStripMenuItem13.Click, _
        ToolStripMenuItem20.Click, ToolStripMenuItem21.Click, ToolStripMenuItem22.Click, _
        ToolStripMenuItem30.Click, ToolStripMenuItem31.Click, ToolStripMenuItem33.Click, ToolStripMenuItem35.Click, _
        ToolStripMenuItem37.Click, ToolStripMenuItem38.Click, ToolStripMenuItem39.Click, ToolStripMenuItem51.Click, _
        ToolStripMenuItem52.Click, ToolStripMenuItem55.Click

        _preview.InvalidatePreview()
    End Sub
End Class
