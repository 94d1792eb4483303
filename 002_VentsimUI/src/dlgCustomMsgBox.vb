''' <summary>
''' A modal message box offering up to four buttons, whose captions, message and title the caller
''' sets through the public fields before showing it. The Load handler copies those fields onto the
''' controls once. Each button click records its choice in ResultCustom and closes the dialog with
''' DialogResult.OK, so the caller reads ResultCustom after ShowDialog returns to tell the buttons
''' apart. Two link labels pass their own text to Process.Start.
''' </summary>
Public Class dlgCustomMsgBox
    Enum Responses
        RightButton
        MidButton
        LeftButton
        FarLeftButton
    End Enum

    Public buttonLeftName As String
    Public buttonMidName As String
    Public buttonRightName As String
    Public buttonFarLeft As String
    ''' <summary>
    ''' RightButton is the enum's first member and so has value 0, which makes it the default when
    ''' the dialog closes without any button being clicked.
    ''' </summary>
    Public ResultCustom As Responses
    Public Message As String
    Public FormName As String

    ''' <summary>
    ''' Load copies the public fields onto the controls once, so callers set them before showing
    ''' the form.
    ''' </summary>
    Private Sub dlgCustomMsgBox_Open(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' An unset field is Nothing, and VB's string comparison treats Nothing as equal to "", so
        ' an unset caption keeps the designer's text.
        If buttonLeftName <> "" Then btnLeft.Text = buttonLeftName
        If buttonMidName <> "" Then btnMid.Text = buttonMidName
        If buttonRightName <> "" Then btnRight.Text = buttonRightName
        ' The far-left button is hidden unless a caption is supplied, so by default only three
        ' choices appear.
        If buttonFarLeft = "" Then
            btnFarLeft.Visible = False
        Else
            btnFarLeft.Text = buttonFarLeft
        End If
        msgText.Text = Message
        Me.Text = FormName
    End Sub

    Private Sub LeftButton_Click(sender As Object, e As EventArgs) Handles btnLeft.Click
        ResultCustom = Responses.LeftButton
        ' Setting DialogResult on a modal form closes it. Every button returns OK, so ResultCustom
        ' is the only way to tell which button was pressed.
        DialogResult = DialogResult.OK
    End Sub

    Private Sub MidButton_Click(sender As Object, e As EventArgs) Handles btnMid.Click
        ResultCustom = Responses.MidButton
        DialogResult = DialogResult.OK
    End Sub

    Private Sub RightButton_Click(sender As Object, e As EventArgs) Handles btnRight.Click
        ResultCustom = Responses.RightButton
        DialogResult = DialogResult.OK
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The label's visible text is launched directly, so it must be something Process.Start can
        ' open.
        Process.Start(LinkLabel1.Text)

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        Process.Start(LinkLabel2.Text)

    End Sub

    Private Sub btnFarLeft_Click(sender As Object, e As EventArgs) Handles btnFarLeft.Click
        ResultCustom = Responses.FarLeftButton
        DialogResult = DialogResult.OK
    End Sub

End Class
