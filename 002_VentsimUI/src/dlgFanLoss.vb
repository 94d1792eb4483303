' Dialog whose numeric text boxes are reformatted as the user types, with its unit labels lined up
' beside their boxes when it is shown. Each edit goes through FormatDigits to get a formatted text
' and a cursor position, then writes both back to the box. The shared ctrlingFormatting flag is
' raised around every such write so that TextChanged does not reformat the code's own change.
' Delete and Backspace with no selection are handled in the preview key handler, which removes one
' character itself.
Imports System.Windows.Forms
Imports VentsimNoteForms

Public Class dlgFanLoss
    Public FanArea As Single
    Public DensityIn As Single
    Public DensityOut As Single
    ''' <summary>
    ''' True only while code is assigning a box's Text, so TextChanged ignores that assignment and
    ''' does not loop.
    ''' </summary>
    Private ctrlingFormatting As Boolean

    ''' <summary>
    ''' With no selection, the cursor position returned by FormatDigits decides which single
    ''' character is cut: the one at that position for Delete, the one before it for Backspace.
    ''' </summary>
    Private Sub OnPreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs)
        Static lastKeyWasNumpadSeparator As Boolean

        If e.KeyCode = Keys.Delete AndAlso CType(sender, TextBox).SelectionLength = 0 _
                AndAlso CType(sender, TextBox).SelectionStart < CType(sender, TextBox).TextLength Then
            ' The "Delete" key will delete the following character, whichever it is
            Dim formattedText As String
            Dim cursorPosition As Integer
            FormatDigits(sender, CType(sender, TextBox).Text, CType(sender, TextBox).SelectionStart,
                         ctrlingFormatting, formattedText, cursorPosition, 1)
            Dim preservedTextLength As Integer = cursorPosition
            ' Math.Min keeps the second Substring start inside the text: for "12" with cursor 2,
            ' Min(3, 2) gives 2 and the text stays "12"; with cursor 1 it becomes "1".
            formattedText = CType(sender, TextBox).Text.Substring(0, preservedTextLength) +
                CType(sender, TextBox).Text.Substring(Math.Min(preservedTextLength + 1, CType(sender, TextBox).TextLength))
            cursorPosition = preservedTextLength
            ' Raised around the Text assignment so TextChanged skips this write.
            ctrlingFormatting = True
            CType(sender, TextBox).Text = formattedText
            CType(sender, TextBox).SelectionStart = cursorPosition
            ctrlingFormatting = False
        ElseIf e.KeyCode = Keys.Back AndAlso CType(sender, TextBox).SelectionLength = 0 AndAlso _
            CType(sender, TextBox).SelectionStart > 0 Then
            ' The "Backspace" key will delete the previous character, whichever it is
            Dim formattedText As String
            Dim cursorPosition As Integer
            Dim preservedTextLength As Integer
            FormatDigits(sender, CType(sender, TextBox).Text, CType(sender, TextBox).SelectionStart,
                         ctrlingFormatting, formattedText, cursorPosition, -1)
            ' Backspace cuts the character before the returned cursor: "1234" with cursor 2
            ' becomes "134", and the caret is placed at 1.
            preservedTextLength = cursorPosition - 1
            formattedText = CType(sender, TextBox).Text.Substring(0, preservedTextLength) +
                CType(sender, TextBox).Text.Substring(preservedTextLength + 1)
            cursorPosition = preservedTextLength
            ctrlingFormatting = True
            CType(sender, TextBox).Text = formattedText
            CType(sender, TextBox).SelectionStart = cursorPosition
            ctrlingFormatting = False
        ElseIf e.KeyCode = Keys.Decimal Then
            lastKeyWasNumpadSeparator = True
        End If
    End Sub

    Private Sub TextBox_Enter(sender As Object, e As EventArgs) Handles nmp1.Enter, nmq1.Enter, nmq2.Enter, nmp2.Enter
        ' Selects all only when the box really holds focus, and never in a read-only box.
        If CType(sender, TextBox).Focused Then
            ' Showing a dialog box shifts focus to it and then returns focus once it is closed
            With CType(sender, TextBox)
                If Not .ReadOnly Then .SelectAll()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Puts each unit label 15 pixels to the right of its box at the same top: a box at X=100 with
    ''' width 80 puts its label at X=195.
    ''' </summary>
    Private Sub dlgatten_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        lblUnitP1.Location = New Point(TextBox5.Location.X + TextBox5.Width + 15, TextBox5.Location.Y)
        lblUnitQ1.Location = New Point(TextBox4.Location.X + TextBox4.Width + 15, TextBox4.Location.Y)
        lblUnitP2.Location = New Point(TextBox2.Location.X + TextBox2.Width + 15, TextBox2.Location.Y)
        lblUnitQ2.Location = New Point(TextBox1.Location.X + TextBox1.Width + 15, TextBox1.Location.Y)
        lblUnitR.Location = New Point(TxtR1.Location.X + TxtR1.Width + 15, TxtR1.Location.Y)
        lblUnitR2.Location = New Point(TxtR2.Location.X + TxtR2.Width + 15, TxtR2.Location.Y)
    End Sub

    Private Sub TextBox_TextChanged(ByVal sender As System.Object, ByVal e As EventArgs) _
        Handles nmq1.TextChanged, nmp1.TextChanged, nms1.TextChanged,
                nmq2.TextChanged, nmp2.TextChanged, nms2.TextChanged, TxtR1.TextChanged, TxtR2.TextChanged
        If Not ctrlingFormatting Then
            ' Static, so it persists across calls and is shared by all the handled boxes. It
            ' blocks reformatting while SelectionStart is being moved.
            Static changingSelectionStart As Boolean

            If Not changingSelectionStart Then
                If sender IsNot Nothing Then
                    Dim formattedText As String
                    Dim cursorPosition As Integer
                    With CType(sender, TextBox)
                        ' Passes 0 as the last argument, whereas the key handler passes 1 for
                        ' Delete and -1 for Backspace.
                        FormatDigits(sender, .Text, .SelectionStart, ctrlingFormatting, formattedText, cursorPosition, 0)
                        ctrlingFormatting = True
                        .Text = formattedText
                        changingSelectionStart = True
                        .SelectionStart = cursorPosition
                        changingSelectionStart = False
                        ctrlingFormatting = False
                    End With
                End If
            End If
        End If
    End Sub

    Private Sub TextBox_Leave(sender As Object, e As EventArgs) Handles nmq1.Leave, nmp1.Leave, nms1.Leave, nmq2.Leave,
        nmp2.Leave
        ' Passes True for the flag argument and Nothing for both outputs, so nothing is written
        ' back to the box here.
        FormatDigits(sender, CType(sender, TextBox).Text, CType(sender, TextBox).SelectionStart, True, Nothing, Nothing)
    End Sub

    Public Function CalculateR() As PointF
        Return New PointF
    End Function

    ''' <summary>
    ''' LoadLanguage runs once, when the dialog loads.
    ''' </summary>
    Private Sub dlgFanLoss_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadLanguage()
    End Sub

End Class
