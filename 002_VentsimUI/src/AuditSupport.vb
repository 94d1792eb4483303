Imports VentsimData
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Namespace Global.VentsimData

    ''' <summary>How a question of the audit is answered.</summary>
    Public Enum AuditResponseType
        Yes_No = 0
        Tickbox_Yes_No = 1
    End Enum

    ''' <summary>One question of the audit report, under its topic.</summary>
    Public Class AuditQuestion
        ''' <summary>The topic the question stands under.</summary>
        Public Property title As String = ""
        Public Property Question As String = ""
        Public Property Description As String = ""
        Public Property Comment As String = ""
        Public Property responseType As AuditResponseType = AuditResponseType.Yes_No
    End Class

    ''' <summary>The font and paragraph layout of one style of the audit document.</summary>
    Public Class AuditDocumentStyle
        Public Property FontFamily As String = "Arial"
        Public Property FontSize As Single = 10
        Public Property FontStyle As New AuditFontStyle()
        ''' <summary>The label showing a sample of the style in the styles form.</summary>
        Public Property AuditSample As LabelControl
        Public Property CurrentAlignmentType As String = "Left"
        Public Property CurrentLineSpacingType As String = "Single"
        Public Property CurrentIndentationType As String = "None"
        Public Property CurrentLeftIndent As Single
        Public Property CurrentIndent As Single

        ''' <summary>Takes the family, size and style of the label's font.</summary>
        Public Sub ExtractFont(sample As System.Windows.Forms.Control)
            If sample Is Nothing Then Return
            FontFamily = sample.Font.FontFamily.Name
            FontSize = sample.Font.Size
            FontStyle.Bold = sample.Font.Bold
            FontStyle.Italic = sample.Font.Italic
        End Sub
    End Class

    Public Class AuditFontStyle
        Public Property Bold As Boolean
        Public Property Italic As Boolean

        Public Function Clone() As AuditFontStyle
            Return DirectCast(MemberwiseClone(), AuditFontStyle)
        End Function
    End Class

    ''' <summary>The styles an audit document starts with.</summary>
    Public Module HtmlParams
        Public Function GetDefaultStyles() As Dictionary(Of String, AuditDocumentStyle)
            Return New Dictionary(Of String, AuditDocumentStyle) From {
                {"Normal", New AuditDocumentStyle()},
                {"Heading 1", New AuditDocumentStyle With {.FontSize = 16, .FontStyle = New AuditFontStyle With {.Bold = True}}},
                {"Heading 2", New AuditDocumentStyle With {.FontSize = 12, .FontStyle = New AuditFontStyle With {.Bold = True}}}}
        End Function
    End Module

    ''' <summary>The audit of a model: its questions, the document styles and page margins.</summary>
    Public Class AuditHelper
        Public ReadOnly Property Questions As New BindingList(Of AuditQuestion)
        Public ReadOnly Property Styles As Dictionary(Of String, AuditDocumentStyle) = HtmlParams.GetDefaultStyles()
        ''' <summary>Page margins by name, in document units.</summary>
        Public ReadOnly Property Margins As New Dictionary(Of String, Single)
        ''' <summary>How many times each numbered header has been counted, by style.</summary>
        Public ReadOnly Property ClickCounters As New Dictionary(Of String, Integer)
    End Class

End Namespace

Partial Public Class AuditStyles

    Private Const fmlAuditReport As String = "AuditReport"

    ''' <summary>Closes the form named; here the styles form of the audit report.</summary>
    Private Sub ClosingForm(formName As String)
        Close()
    End Sub

    ''' <summary>A style value's name in words: "AtLeast" becomes "At Least".</summary>
    Private Shared Function ParseLine(name As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(name, "(?<=[a-z])(?=[A-Z])", " ")
    End Function

    ''' <summary>
    ''' The style value's name from a combo's text: the text after its leading spaces (at most
    ''' the count given), its words joined.
    ''' </summary>
    Private Shared Function ParseWithPrecursorSpaces(text As String, precursorSpaces As Integer) As String
        Dim leading = text.Length - text.TrimStart(" "c).Length
        Return text.Substring(Math.Min(leading, precursorSpaces)).Replace(" ", "")
    End Function

End Class

Partial Public Class AudiDocumentMSWordFormatter

    ''' <summary>A paragraph style for each document style, by name, in the document's order.</summary>
    Private Shared Function CreateNumberedHeaderList(richServer As DevExpress.XtraRichEdit.RichEditDocumentServer, styles As Dictionary(Of String, AuditDocumentStyle)) As Dictionary(Of String, DevExpress.XtraRichEdit.API.Native.ParagraphStyle)
        Return styles.ToDictionary(Function(kv) kv.Key, Function(kv) New DevExpress.XtraRichEdit.API.Native.ParagraphStyle())
    End Function

End Class
