' A dialog that edits a caller-supplied dictionary of named document styles keyed by "Normal",
' "Heading 1" and similar strings. Every handler reads the active key from RadioGroup1.EditValue
' and writes straight into Styles(key), so edits reach the caller's style objects as they happen.
' Changing the radio selection swaps which editors are shown and calls SetValues to bind that
' style's sample label and refresh the combos. Cancel copies the defaults loaded at construction
' back over each style. OK runs ExtractFont on the current style's sample label. Both buttons then
' call ClosingForm.
Imports DevExpress.Office.Utils
Imports DevExpress.XtraEditors
Imports VentsimData

Public Class AuditStyles

    ''' <summary>
    ''' The caller's dictionary, held by reference. Every handler indexes it with the radio key, so
    ''' each key offered by RadioGroup1 must exist here or the indexer throws.
    ''' </summary>
    Private Styles As Dictionary(Of String, AuditDocumentStyle)
    ''' <summary>
    ''' Rollback source for Cancel, which indexes it with every key in Styles, so it must hold at
    ''' least those keys.
    ''' </summary>
    Private ReadOnly _defaultStyles As Dictionary(Of String, AuditDocumentStyle)

    Public Sub New(ByVal documentStyles As Dictionary(Of String, AuditDocumentStyle))
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Styles = documentStyles
        _defaultStyles = HtmlParams.GetDefaultStyles
    End Sub
    ''' <summary>
    ''' Picks the sample label for the active key. Only when the font dialog returns OK are the
    ''' chosen family, size, bold and italic copied into that style; otherwise the style is left as
    ''' it was.
    ''' </summary>
    Private Sub btnFontDialog_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFontDialog.Click
        Dim Fd As New FontDialog

        Dim lbl As LabelControl

        Dim key = RadioGroup1.EditValue.ToString

        Select Case key
            Case "Normal"
                lbl = lblTitle
            Case "Heading 1"
                lbl = lblComment
            Case "Heading 2"
                lbl = lblTitle
            Case Else
                lbl = lblTitle
        End Select

        If Fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lbl.Font = Fd.Font
            Styles(key).FontFamily = lbl.Font.FontFamily.GetName(lbl.Font.FontFamily.GetHashCode)
            Styles(key).FontSize = lbl.Font.Size
            Styles(key).FontStyle.Bold = lbl.Font.Bold
            Styles(key).FontStyle.Italic = lbl.Font.Italic
        End If
    End Sub

    ''' <summary>
    ''' Binds the label as the style's AuditSample and refreshes the combos from the style's stored
    ''' enum values. Callers that are themselves combo change handlers pass setCombos False, so the
    ''' combo that fired is not rewritten from its own event.
    ''' </summary>
    Public Sub SetValues(ByVal key As String, ByVal lbl As LabelControl, Optional ByVal setCombos As Boolean = True)
        Dim cbe As ComboBoxEdit
        Select Case key
            Case "Normal"
                cbe = cbeAlignment
            Case "Heading 1"
                cbe = cbeIndentType
            Case "Heading 2"
                cbe = cbeAlignment
            Case Else
                cbe = cbeAlignment
        End Select

        Styles(key).AuditSample = lbl


        ' "Heading 1" shows its indentation type in cbeIndentType, and every other key shows its
        ' alignment in cbeAlignment. The line-spacing combo is refreshed in both cases.
        If setCombos Then cbe.Text = ParseLine(If(key = "Heading 1", Styles(key).CurrentIndentationType.ToString, Styles(key).CurrentAlignmentType.ToString))
        cbeLineSpacingType.Text = ParseLine(Styles(key).CurrentLineSpacingType.ToString)
    End Sub
    ''' <summary>
    ''' "Heading 1" gets the indent editors and hides alignment and line spacing. Every other key
    ''' gets the reverse layout. SetValues then loads the newly selected style into those editors.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        Dim lbl As LabelControl
        Dim key = RadioGroup1.EditValue.ToString


        Select Case key
            Case "Normal"
                lbl = lblTitle

                cbeIndentType.Enabled = False
                cbeIndentType.Visible = False
                txtLeftIndent.Enabled = False
                txtLineIndent.Enabled = False

                cbeAlignment.Enabled = True
                cbeAlignment.Visible = True
                txtLeftIndent.Enabled = True

                cbeLineSpacingType.Enabled = True
                cbeLineSpacingType.Visible = True

                LabelControl1.Text = "Paragraph style"
            Case "Heading 1"
                lbl = lblComment

                cbeIndentType.Enabled = True
                cbeIndentType.Visible = True
                txtLeftIndent.Enabled = True
                txtLineIndent.Enabled = True

                cbeAlignment.Enabled = False
                cbeAlignment.Visible = False
                txtLeftIndent.Enabled = False

                cbeLineSpacingType.Enabled = False
                cbeLineSpacingType.Visible = False

                LabelControl1.Text = "Indent Paragraph style"
            Case Else
                lbl = lblTitle

                cbeIndentType.Enabled = False
                cbeIndentType.Visible = False
                txtLeftIndent.Enabled = False
                txtLineIndent.Enabled = False

                cbeAlignment.Enabled = True
                cbeAlignment.Visible = True
                txtLeftIndent.Enabled = True

                cbeLineSpacingType.Enabled = True
                cbeLineSpacingType.Visible = True

                LabelControl1.Text = "Paragraph style"
        End Select

        SetValues(key, lbl)
    End Sub

    Private Sub cbeAlignment_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbeAlignment.SelectedIndexChanged
        Dim key = RadioGroup1.EditValue.ToString

        ' Converts the combo text back into the style's alignment value, then re-syncs with
        ' setCombos False so this combo is left alone.
        Styles(key).CurrentAlignmentType = ParseWithPrecursorSpaces(cbeAlignment.Text, 3)
        SetValues(key, lblTitle, False)
    End Sub

    Private Sub cbeLineSpacingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbeLineSpacingType.SelectedIndexChanged
        Dim key = RadioGroup1.EditValue.ToString

        Styles(key).CurrentLineSpacingType = ParseWithPrecursorSpaces(cbeLineSpacingType.Text, 2)
        SetValues(key, lblTitle, False)
    End Sub

    ''' <summary>
    ''' Restores font, line-spacing, alignment and indentation-type fields for every style from the
    ''' defaults before closing.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        RadioGroup1.EditValue = "Normal"
        For Each kv In Styles
            kv.Value.FontFamily = _defaultStyles(kv.Key).FontFamily
            kv.Value.FontSize = _defaultStyles(kv.Key).FontSize
            ' Cloned so the restored style gets its own FontStyle object. Later edits, such as the
            ' Bold and Italic writes in the font handler, then cannot alter the default's copy.
            kv.Value.FontStyle = _defaultStyles(kv.Key).FontStyle.Clone()
            kv.Value.CurrentLineSpacingType = _defaultStyles(kv.Key).CurrentLineSpacingType
            kv.Value.CurrentAlignmentType = _defaultStyles(kv.Key).CurrentAlignmentType
            kv.Value.CurrentIndentationType = _defaultStyles(kv.Key).CurrentIndentationType
        Next
        ClosingForm(fmlAuditReport)
    End Sub

    ''' <summary>
    ''' Only the style for the currently selected key runs ExtractFont on its sample label. Other
    ''' styles keep what the handlers wrote into them directly.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim key = RadioGroup1.EditValue.ToString
        Styles(key).ExtractFont(Styles(key).AuditSample)

        ClosingForm(fmlAuditReport)
    End Sub

    ''' <summary>
    ''' Indent values are committed when the editor loses focus, not on each keystroke.
    ''' </summary>
    Private Sub txtLeftIndent_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtLeftIndent.LostFocus
        Dim key = RadioGroup1.EditValue.ToString

        Styles(key).CurrentLeftIndent = txtLeftIndent.EditValue
    End Sub

    Private Sub txtLineIndent_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtLineIndent.LostFocus
        Dim key = RadioGroup1.EditValue.ToString

        Styles(key).CurrentIndent = txtLineIndent.EditValue
    End Sub

    Private Sub cbeIndentType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbeIndentType.SelectedIndexChanged
        Dim key = RadioGroup1.EditValue.ToString

        ' Stores the indentation type parsed from the combo text, then rebinds lblComment as the
        ' sample without rewriting the combos.
        Styles(key).CurrentIndentationType = ParseWithPrecursorSpaces(cbeIndentType.Text, 2)
        SetValues(key, lblComment, False)
    End Sub

End Class
