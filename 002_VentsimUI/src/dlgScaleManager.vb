' Floating settings panel whose sliders write graph scale and icon size straight into shared
' SelectionTools values. Each time the window is shown, ValidatePosition moves it beside
' dataBoundary and removes its border. Closing it by hand only hides it, and losing activation or
' focus restores default rendering and refreshes text objects.
Imports DevExpress.Utils

Public Class dlgScaleManager
    Public DesiredHeight As Integer                    'Allows the dialog to specify its desired height upon entry
    Public Boundary As Rectangle                    'Allows the dialog to specify its desired location upon entry
    Public restoreValue As String
    ''' <summary>
    ''' Only AnchorStyles.Left is tested in ValidatePosition; any other value, None included, puts
    ''' the dialog on the left of dataBoundary.
    ''' </summary>
    Public BoundaryPos As AnchorStyles
    Public FormNumber As Integer
    Public dataBoundary As Rectangle
    Public TextBoxFocused As Boolean


    Private Sub dlgScaleManager_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    'to handle form show from mouse move
    Private Sub dlgScaleManager_EnabledChanged(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove


    End Sub
    ''' <summary>
    ''' Places the dialog 20 pixels clear of dataBoundary, on its right when BoundaryPos is Left and
    ''' on its left otherwise, and 100 pixels below the point CaptionPoint returns for the main
    ''' form's handle. For example, with dataBoundary.X 800, Width 200 and a 250-wide form, Left
    ''' gives X 1020 and any other value gives X 530.
    ''' </summary>
    Public Sub ValidatePosition()
        Dim form As Control = Me
        Dim oldTopLeft = form.Location
        If BoundaryPos = AnchorStyles.Left Then
            oldTopLeft.X = dataBoundary.X + dataBoundary.Width + 20
            oldTopLeft.Y = MDIMainForm.Handle.CaptionPoint().Y + 100
            form.Location = oldTopLeft
        Else
            oldTopLeft.X = dataBoundary.X - form.Width - 20
            oldTopLeft.Y = MDIMainForm.Handle.CaptionPoint().Y + 100
            form.Location = oldTopLeft
        End If
        Me.FormBorderStyle = FormBorderStyle.None

    End Sub

    Private oldPoint As Point
    Protected Overrides Sub WndProc(ByRef m As Message)
        Const WM_SHOWWINDOW As Integer = &H18
        ' The base handler runs first, then the dialog is repositioned on every WM_SHOWWINDOW;
        ' wParam is not checked, so a hide also runs ValidatePosition.
        MyBase.WndProc(m)

        If m.Msg = WM_SHOWWINDOW Then
            ValidatePosition()
        End If
    End Sub

    Private Sub dlgScaleManager_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When the user closes the form, closing is cancelled and the form only hidden, so the same
        ' instance and its slider positions survive between showings.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub TrackBarGraphSize_Scroll(sender As Object, e As EventArgs) Handles TrackBarGraphSize.Scroll
        ' The raw slider value is stored as the shared graph_scale, with no scaling or range check
        ' here.
        SelectionTools.graph_scale = TrackBarGraphSize.Value
    End Sub

    Private Sub TrackBarIconSize_Scroll(sender As Object, e As EventArgs) Handles TrackBarIconSize.Scroll
        SelectionTools.icon_size = TrackBarIconSize.Value
    End Sub


    Private Sub TrackTextSize_Scroll(sender As Object, e As EventArgs) Handles TrackTextDensity.Scroll

    End Sub

    Private Sub TrackTextBox_Scroll(sender As Object, e As EventArgs) Handles TrackTextBox.Scroll
        Select Case FormNumber
            Case 0

            Case 1

        End Select

    End Sub

    Private Sub TrackMessBox_Scroll(sender As Object, e As EventArgs) Handles TrackMessBox.Scroll

    End Sub

    Private Sub TrackBar6_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub TrackTextSize_KeyDown(sender As Object, e As KeyEventArgs) Handles TrackTextSize.KeyDown

    End Sub

    Private Sub dlgScaleManager_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate, Me.LostFocus

        ' Handles both Deactivate and LostFocus, so one loss of focus may run it more than once.
        ' The flag is set before the refresh so RefreshTextObjectsFromScaleManager runs with
        ' default rendering already on.
        SelectionTools.UseDefaultRendering = True
        RefreshTextObjectsFromScaleManager()
    End Sub

End Class
