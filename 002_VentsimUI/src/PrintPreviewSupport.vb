Imports System.Drawing.Printing

''' <summary>
''' What the next print pass draws, copied in from the print preview's toolbar before each pass.
''' </summary>
Public Class WireViewPrintSettings
    Public PrintView As Boolean
    Public PrintBkg As Boolean
    Public printGridDots As Boolean
    Public printGridLines As Boolean
    Public printTextPrintView As Boolean
    Public printArrowPrintView As Boolean
    Public PrintSymbolDefinitions As Boolean
    Public printNodeNames As Boolean
    Public printTextTransparent As Boolean
    ''' <summary>
    ''' True while the print dialog itself runs a pass.
    ''' </summary>
    Public PrintDialogRunning As Boolean
End Class

''' <summary>
''' Where the drawing's print form sits on the page.
''' </summary>
Public Class HighlightSettings
    Public PrintFormTop As Point
End Class

Public Class DocumentSettings
    Public ReadOnly Highlights As New HighlightSettings
End Class

''' <summary>
''' The symbol blocks of the drawing: the icons it prints. Unused symbol definitions are inserted
''' for printing and removed again afterwards; the drawing engine that holds them is not part of
''' this library, so these do nothing.
''' </summary>
Public Class SymbolBlocks
    Public Sub updateSymbolInsertionsWithUnusedSymbolsDefs()
    End Sub

    Public Sub removeUnusedSymbolsDefs()
    End Sub
End Class

Public Class DrawingDatabase
    Public ReadOnly Blocks As New SymbolBlocks
End Class

''' <summary>
''' The drawing being printed: the control it is drawn on and its database of symbol blocks. The
''' drawing engine is not part of this library, so this one draws nothing.
''' </summary>
Public Class PrintDrawing
    Public DrawingControl As Control = New Control()
    Public ReadOnly Database As New DrawingDatabase
End Class

''' <summary>
''' The print dialog the preview's Print button opens, owned by the drawing's control; OK prints
''' Document on the printer and copies chosen.
''' </summary>
Public Class PrintPreviewDialog
    Private ReadOnly owner As Control
    Public ReadOnly PrinterSettings As New PrinterSettings
    Public Document As PrintDocument

    Public Sub New(owner As Control)
        Me.owner = owner
    End Sub

    Public Function ShowDialog() As DialogResult
        Using dialog As New PrintDialog With {.PrinterSettings = PrinterSettings, .UseEXDialog = True}
            ShowDialog = dialog.ShowDialog(owner)
        End Using
        If ShowDialog = DialogResult.OK Then
            ' Mono's preview leaves its own controller on the document, which prints to the preview.
            Document.PrinterSettings = PrinterSettings
            Document.PrintController = New StandardPrintController()
            Document.Print()
        End If
    End Function
End Class

''' <summary>
''' The print settings window; textBox_PrintPage holds the pages to print.
''' </summary>
Public Class dlgPrintNew
    Inherits Form

    Public ReadOnly textBox_PrintPage As New PageRangeTextBox With {.Dock = DockStyle.Top}

    Public Sub New()
        Me.Text = "Print"
        Me.Controls.Add(textBox_PrintPage)
    End Sub
End Class

''' <summary>
''' The page range box of the print window, whose selection can be set by where it ends.
''' </summary>
Public Class PageRangeTextBox
    Inherits TextBox

    Public Property SelectionEnd As Integer
        Get
            Return SelectionStart + SelectionLength
        End Get
        Set(value As Integer)
            SelectionLength = Math.Max(0, value - SelectionStart)
        End Set
    End Property
End Class

Public Module PrintPreviewSupport
    Public WireView As New WireViewPrintSettings
    Public Documents As New DocumentSettings
    Public ThisDrawing As New PrintDrawing
    Public WinPrintDialog As PrintPreviewDialog
    Public WinPageSetupDialog As PageSetupDialog

    ''' <summary>
    ''' Rebuilds the symbol definitions before icons are printed; they are the drawing engine's,
    ''' which this library does not hold.
    ''' </summary>
    Public Sub RedefineSymbolsInSymbols()
    End Sub

    ''' <summary>
    ''' A click on the preview in layout mode; the layout is drawn by the drawing engine, which
    ''' this library does not hold.
    ''' </summary>
    Public Sub LayoutClickMouse(e As EventArgs)
    End Sub
End Module

Partial Public Class CustomPrintPreviewDialog
    ''' <summary>
    ''' 1 while a print pass runs (OnBeginPrint to OnEndPrint), else 0.
    ''' </summary>
    Private state As Integer
    Private printformtop As Point
End Class
