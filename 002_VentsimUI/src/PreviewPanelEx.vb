Imports System.Drawing.Printing

''' <summary>
''' How the preview lays pages out.
''' </summary>
Public Enum ViewMode
    SinglePage
End Enum

''' <summary>
''' The print preview panel of CustomPrintPreviewDialog: a PrintPreviewControl that also knows how
''' many pages its document prints, so the dialog can page through them.
''' </summary>
Public Class PreviewPanelEx
    Inherits PrintPreviewControl

    Private _pageCount As Integer
    Private _viewMode As ViewMode

    ''' <summary>
    ''' SinglePage shows one page at a time.
    ''' </summary>
    Public Property ViewMode As ViewMode
        Get
            Return _viewMode
        End Get
        Set(value As ViewMode)
            _viewMode = value
            If value = ViewMode.SinglePage Then
                Columns = 1
                Rows = 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' The number of pages the document printed when the preview was last redrawn.
    ''' </summary>
    Public ReadOnly Property PageCount As Integer
        Get
            Return _pageCount
        End Get
    End Property

    ''' <summary>
    ''' Counts the document's pages, then redraws the preview.
    ''' </summary>
    Public Shadows Sub InvalidatePreview()
        _pageCount = 0
        If Document IsNot Nothing Then
            Dim original As PrintController = Document.PrintController
            Dim counter As New PreviewPrintController()
            Document.PrintController = counter
            Try
                Document.Print()
                _pageCount = counter.GetPreviewPageInfo().Length
            Finally
                Document.PrintController = original
            End Try
        End If
        MyBase.InvalidatePreview()
    End Sub
End Class
