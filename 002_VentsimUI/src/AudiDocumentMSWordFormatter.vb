Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit
Imports System.Runtime.Remoting.Metadata.W3cXsd2001

Partial Public Class AudiDocumentMSWordFormatter

    ''' <summary>
    ''' Formats the rich-edit document from the audit helper's settings, first building the
    ''' numbered-header list from its styles and then applying its margins to the first section.
    ''' </summary>
    Public Sub FormatDocument(richServer As RichEditDocumentServer, auditHelper As VentsimData.AuditHelper)
        Const fontFamily = "ArialRound Medium"
        Const fontSizeNumberHeaders = 16
        Const fontSizeHeaders = 16
        Const fontSizeNumbers = 8
        Const fontSizes = 10
        ' The three-argument FromArgb sets alpha to 255, so both colours are fully opaque: dark
        ' grey (63, 63, 63) for the foreground and near-white (250, 250, 250) for the background.
        Dim foregroundColor As Color = Color.FromArgb(63, 63, 63)
        Dim backgroundColor As Color = Color.FromArgb(250, 250, 250)
        Dim listOfParagraphStyles As New Dictionary(Of String, ParagraphStyle)
        Dim foregroundRed = 157
        Dim foregroundGreen = 189
        Dim foregroundBlue = 75
        Dim paragraphStyleName As String

        Dim listNumberedHeader = CreateNumberedHeaderList(richServer, auditHelper.Styles)

        ' Each entry overwrites all four margins of the first section, so only the last entry
        ' in Margins takes effect. If Margins is empty, the existing margins remain.
        For Each margin In auditHelper.Margins
            ' Indexing Sections(0) requires the document to contain at least one section.
            richServer.Document.Sections(0).Margins.Top = margin.Value
            richServer.Document.Sections(0).Margins.Bottom = margin.Value
            richServer.Document.Sections(0).Margins.Left = margin.Value
            richServer.Document.Sections(0).Margins.Right = margin.Value
        Next

        ' The click counter starts at zero before the audit helper's click counters are read.
        Dim numClickCount = 0

        Dim allClickCounters = auditHelper.ClickCounters

    End Sub
End Class
