' Manages a dialog's window behaviour and routes a few control events to shared setters. Closing
' only hides the dialog, so the same instance is reused. Before hiding, the form's height is put
' back to DesiredHeight. Title-bar double-clicks are swallowed. Key presses in numeric fields are
' filtered, and trackbar values are forwarded to SetTextSize and SetTransport.
Imports DevExpress.XtraCharts
Imports VentsimData
Imports VentsimObjects
Imports VentsimUI.Commands
Partial Public Class dlgDataManager

    Public DesiredHeight As Integer
    Public Boundary As Rectangle
    Public restoreValue As String
    Public BoundaryPos As AnchorStyles
    Public FormNumber As Integer
    Public dataBoundary As Rectangle
    Public TextBoxFocused As Boolean
    Private p As Point

#Region "Non resizeable"
    Private Sub btnFormHelp_Click(sender As Object, e As EventArgs)
        'Display help page
        WebHelp("1 Home Screen\12 Ventsim Display Options.html")
    End Sub

    Private Sub dlgDataManager_MouseLeave(sender As Object, e As MouseEventArgs)
        ' Returns early when the rollover text is already empty, which skips repeated updates
        ' while the pointer stays outside.
        If GetScreen.tRolloverTech().Text = "" Then Exit Sub
        GetScreen.tRolloverTech().Text = ""
        GetScreen.tRolloverTech().Visible = False
    End Sub

    ''' <summary>
    ''' Only clamps Boundary vertically against the primary screen; the form itself is not moved
    ''' here. For example, with height 300 on a 1080-high screen, Y 900 becomes 780.
    ''' </summary>
    Public Sub ValidatePosition()
        'Validate we are not off the screen
        If Boundary.Y < 0 Then
            Boundary.Y = 0
        End If
        If Boundary.Y + Boundary.Height > Screen.PrimaryScreen.Bounds.Height Then
            Boundary.Y = Screen.PrimaryScreen.Bounds.Height - Boundary.Height
        End If
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        Const WM_NCLBUTTONDBLCLK As Integer = &HA3
        ' Dropping WM_NCLBUTTONDBLCLK stops the default title-bar double-click action, such as
        ' maximising; all other messages go to the base handler.
        If m.Msg = WM_NCLBUTTONDBLCLK Then
        Else
            MyBase.WndProc(m)
        End If
    End Sub


    Private Sub dlgDataManager_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If DesiredHeight <> Me.Height Then
            Me.Height = DesiredHeight
        End If
        Me.Hide()
        ' Cancelling the close keeps the form alive so it can be shown again.
        e.Cancel = True
    End Sub
#End Region

    Private Sub dlgDataManager_HelpButtonClicked(sender As Object, e As EventArgs) Handles Me.HelpButtonClicked
        WebHelp("1 Home Screen/12 Ventsim Display Options.html")
    End Sub


#Region "Misc Dialogy Stuff"

    Private Sub AutoScaleRangeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        trackRange.HideDoubleSlider = True
    End Sub


    Private Sub ResetLog(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TrackBarGraphSize_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarGraphSize.ValueChanged
        ' Converts the trackbar's percentage to a factor, so 150 gives 1.5.
        SetTextSize(TrackBarGraphSize.Value / 100)
    End Sub

    Private Sub Cl0_KeyPress(sender As Object, e As KeyPressEventArgs)
        Dim str As String

        ' Backspace (8), minus (45), period (46) and digits 48 to 57 pass through; any other
        ' character is replaced before the handler exits.
        If e.KeyChar <> Chr(8) Then
            If e.KeyChar <> Chr(45) Then
                If e.KeyChar <> Chr(46) Then
                    If e.KeyChar < Chr(48) Then
                        e.KeyChar = ""
                        Exit Sub
                    ElseIf e.KeyChar > Chr(57) Then
                        e.KeyChar = ""
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub


    Private Sub ApplyLevelsForAll(sender As Object, e As KeyEventArgs)
        If e.KeyValue = Keys.Enter Or e.KeyValue = Keys.Return Then
            SetAllDataBasedOnCurrentObjectSelection(eventLevels)
        End If
    End Sub

    Private Sub TrackBar2_ValueChanged1(sender As Object, e As EventArgs)
        SetTransport(TrackTransparency.Value)
    End Sub

#End Region

End Class
