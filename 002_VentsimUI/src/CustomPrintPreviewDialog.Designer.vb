<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CustomPrintPreviewDialog
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.printToolStrip = New ToolStripEx()
        Me._btnPrint = New ToolStripButton()
        Me._btnPageSetup = New ToolStripButton()
        Me.toolStripSeparator2 = New ToolStripSeparator()
        Me._btnZoom = New ToolStripSplitButton()
        Me._itemActualSize = New ToolStripMenuItem()
        Me._itemFullPage = New ToolStripMenuItem()
        Me._itemPageWidth = New ToolStripMenuItem()
        Me._itemTwoPages = New ToolStripMenuItem()
        Me.toolStripMenuItem1 = New ToolStripSeparator()
        Me._item500 = New ToolStripMenuItem()
        Me._item200 = New ToolStripMenuItem()
        Me._item150 = New ToolStripMenuItem()
        Me._item100 = New ToolStripMenuItem()
        Me._item75 = New ToolStripMenuItem()
        Me._item50 = New ToolStripMenuItem()
        Me._item25 = New ToolStripMenuItem()
        Me._item10 = New ToolStripMenuItem()
        Me._btnFirst = New ToolStripButton()
        Me._btnPrev = New ToolStripButton()
        Me._txtStartPage = New ToolStripTextBox()
        Me._lblPageCount = New ToolStripLabel()
        Me._btnNext = New ToolStripButton()
        Me._btnLast = New ToolStripButton()
        Me._separator = New ToolStripSeparator()
        Me._btnCancel = New ToolStripButton()
        Me._preview = New PreviewPanelEx()
        Me.btnWireMode = New ToolStripButton()
        Me.ToolStripSeparator1 = New ToolStripSeparator()
        Me.btnTextTransparent = New ToolStripButton()
        Me.btnCopyClip = New ToolStripButton()
        Me.ToolStripButton1 = New ToolStripButton()
        Me.ToolStripSeparator3 = New ToolStripSeparator()
        Me.btnBackGround = New ToolStripButton()
        Me.btnLines = New ToolStripDropDownButton()
        Me.ToolStripMenuItem41 = New ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New ToolStripMenuItem()
        Me.btnText = New ToolStripSplitButtonCheckable()
        Me.ToolStripMenuItem2 = New ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New ToolStripMenuItem()
        Me.btnArrows = New ToolStripSplitButtonCheckable()
        Me.ToolStripMenuItem12 = New ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New ToolStripMenuItem()
        Me.btnNodes = New ToolStripSplitButtonCheckable()
        Me.ToolStripMenuItem26 = New ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New ToolStripMenuItem()
        Me.btnIcons = New ToolStripSplitButtonCheckable()
        Me.ToolStripMenuItem50 = New ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New ToolStripMenuItem()
        Me.ToolStripMenuItem61 = New ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New ToolStripMenuItem()
        Me.ToolStripMenuItem65 = New ToolStripMenuItem()
        Me.ToolStripSeparator4 = New ToolStripSeparator()
        Me.btnGrid = New ToolStripButton()
        Me.btnRef = New ToolStripButton()
        Me.toolStripPrinter = New ToolStripComboBox()
        Me.printToolStrip.SuspendLayout()
        Me.SuspendLayout()
        Me._btnZoom.DropDownItems.AddRange(New ToolStripItem() {Me._itemActualSize, Me._itemFullPage, Me._itemPageWidth, Me._itemTwoPages, Me._item500, Me._item200, Me._item150, Me._item100, Me._item75, Me._item50, Me._item25, Me._item10})
        Me.btnLines.DropDownItems.AddRange(New ToolStripItem() {Me.ToolStripMenuItem41, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48, Me.ToolStripMenuItem49, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.ToolStripMenuItem55})
        Me.btnText.DropDownItems.AddRange(New ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem19, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem28})
        Me.btnArrows.DropDownItems.AddRange(New ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem3, Me.ToolStripMenuItem27})
        Me.btnNodes.DropDownItems.AddRange(New ToolStripItem() {Me.ToolStripMenuItem26, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40})
        Me.btnIcons.DropDownItems.AddRange(New ToolStripItem() {Me.ToolStripMenuItem50, Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.ToolStripMenuItem58, Me.ToolStripMenuItem59, Me.ToolStripMenuItem60, Me.ToolStripMenuItem61, Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.ToolStripMenuItem64, Me.ToolStripMenuItem65})
        Me._btnPrint.Text = "Print"
        Me._btnPageSetup.Text = "Page Setup"
        Me._btnZoom.Text = "Zoom"
        Me._itemActualSize.Text = "Actual Size"
        Me._itemFullPage.Text = "Full Page"
        Me._itemPageWidth.Text = "Page Width"
        Me._itemTwoPages.Text = "Two Pages"
        Me._item500.Text = "500%"
        Me._item200.Text = "200%"
        Me._item150.Text = "150%"
        Me._item100.Text = "100%"
        Me._item75.Text = "75%"
        Me._item50.Text = "50%"
        Me._item25.Text = "25%"
        Me._item10.Text = "10%"
        Me._btnFirst.Text = "First"
        Me._btnPrev.Text = "Previous"
        Me._lblPageCount.Text = "of 0"
        Me._btnNext.Text = "Next"
        Me._btnLast.Text = "Last"
        Me._btnCancel.Text = "Close"
        Me.btnWireMode.Text = "Wire Mode"
        Me.btnWireMode.CheckOnClick = True
        Me.btnTextTransparent.Text = "Transparent Text"
        Me.btnTextTransparent.CheckOnClick = True
        Me.btnCopyClip.Text = "Copy"
        Me.ToolStripButton1.Text = "Export"
        Me.btnBackGround.Text = "Background"
        Me.btnBackGround.CheckOnClick = True
        Me.btnLines.Text = "Lines"
        Me.btnText.Text = "Text"
        Me.btnArrows.Text = "Arrows"
        Me.btnNodes.Text = "Nodes"
        Me.btnIcons.Text = "Icons"
        Me.btnGrid.Text = "Grid"
        Me.btnGrid.CheckOnClick = True
        Me.btnRef.Text = "Reference"
        Me.btnRef.CheckOnClick = True
        Me.printToolStrip.Items.AddRange(New ToolStripItem() {Me._btnPrint, Me._btnPageSetup, Me.toolStripSeparator2, Me._btnZoom, Me.toolStripMenuItem1, Me._btnFirst, Me._btnPrev, Me._txtStartPage, Me._lblPageCount, Me._btnNext, Me._btnLast, Me._separator, Me._btnCancel, Me.btnWireMode, Me.ToolStripSeparator1, Me.btnTextTransparent, Me.btnCopyClip, Me.ToolStripButton1, Me.ToolStripSeparator3, Me.btnBackGround, Me.btnLines, Me.btnText, Me.btnArrows, Me.btnNodes, Me.btnIcons, Me.ToolStripSeparator4, Me.btnGrid, Me.btnRef, Me.toolStripPrinter})
        Me.printToolStrip.Name = "printToolStrip"
        Me._txtStartPage.Size = New System.Drawing.Size(40, 25)
        Me._preview.Dock = DockStyle.Fill
        Me._preview.Name = "_preview"
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me._preview)
        Me.Controls.Add(Me.printToolStrip)
        Me.Name = "CustomPrintPreviewDialog"
        Me.Text = "Print Preview"
        Me.printToolStrip.ResumeLayout(False)
        Me.printToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private WithEvents printToolStrip As ToolStripEx
    Private WithEvents _btnPrint As ToolStripButton
    Private WithEvents _btnPageSetup As ToolStripButton
    Private WithEvents toolStripSeparator2 As ToolStripSeparator
    Private WithEvents _btnZoom As ToolStripSplitButton
    Private WithEvents _itemActualSize As ToolStripMenuItem
    Private WithEvents _itemFullPage As ToolStripMenuItem
    Private WithEvents _itemPageWidth As ToolStripMenuItem
    Private WithEvents _itemTwoPages As ToolStripMenuItem
    Private WithEvents toolStripMenuItem1 As ToolStripSeparator
    Private WithEvents _item500 As ToolStripMenuItem
    Private WithEvents _item200 As ToolStripMenuItem
    Private WithEvents _item150 As ToolStripMenuItem
    Private WithEvents _item100 As ToolStripMenuItem
    Private WithEvents _item75 As ToolStripMenuItem
    Private WithEvents _item50 As ToolStripMenuItem
    Private WithEvents _item25 As ToolStripMenuItem
    Private WithEvents _item10 As ToolStripMenuItem
    Private WithEvents _btnFirst As ToolStripButton
    Private WithEvents _btnPrev As ToolStripButton
    Private WithEvents _txtStartPage As ToolStripTextBox
    Private WithEvents _lblPageCount As ToolStripLabel
    Private WithEvents _btnNext As ToolStripButton
    Private WithEvents _btnLast As ToolStripButton
    Private WithEvents _separator As ToolStripSeparator
    Private WithEvents _btnCancel As ToolStripButton
    Friend WithEvents _preview As PreviewPanelEx
    Private WithEvents btnWireMode As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents btnTextTransparent As ToolStripButton
    Friend WithEvents btnCopyClip As ToolStripButton
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Private WithEvents ToolStripSeparator3 As ToolStripSeparator
    Private WithEvents btnBackGround As ToolStripButton
    Friend WithEvents btnLines As ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem41 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As ToolStripMenuItem
    Friend WithEvents btnText As ToolStripSplitButtonCheckable
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As ToolStripMenuItem
    Friend WithEvents btnArrows As ToolStripSplitButtonCheckable
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As ToolStripMenuItem
    Friend WithEvents btnNodes As ToolStripSplitButtonCheckable
    Friend WithEvents ToolStripMenuItem26 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As ToolStripMenuItem
    Friend WithEvents btnIcons As ToolStripSplitButtonCheckable
    Friend WithEvents ToolStripMenuItem50 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem57 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem61 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem64 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem65 As ToolStripMenuItem
    Private WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents btnGrid As ToolStripButton
    Friend WithEvents btnRef As ToolStripButton
    Friend WithEvents toolStripPrinter As ToolStripComboBox

End Class
