' Shows a message dialog with up to four buttons whose captions the caller chooses, and records
' which button was pressed. The caller fills the public fields before the form loads. The Load
' handler copies them onto the controls. Each click handler stores a Responses value in
' ResultCustom and closes the form, so the caller reads ResultCustom after the dialog has closed.
Imports System.Windows.Forms

Public Class dlgCustomMsgBox

    '===================================================================================
    ' dlgCustomMsgBox - is a subsitute to the messagebox...  It is much more flexible
    '  as you can display special message with more than three buttons  Also it is windows based
    '  rather than being returned to the default msgbox of the Mine
    '---------------------------------------------------------------------------------
    Public buttonLeftName As String
    Public buttonMidName As String
    Public buttonRightName As String
    Public buttonFarLeft As String
    ''' <summary>
    ''' If the form is closed without a button click, for example from the title bar, this keeps its
    ''' default value of zero, which is RightButton.
    ''' </summary>
    Public ResultCustom As Responses
    Public Message As String
    Public FormName As String
    ''' <summary>
    ''' RightButton is declared first, so it has value 0 and is the default a caller sees when no
    ''' button set a result.
    ''' </summary>
    Enum Responses
        RightButton
        MidButton
        LeftButton
        FarLeftButton
    End Enum

    '---------------------------------------------------------------------------------
    ' Form_Open
    '---------------------------------------------------------------------------------
    Private Sub dlgCustomMsgBox_Open(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In Visual Basic an unset Nothing string compares equal to "", so either one keeps the
        ' button's designer caption.
        If buttonLeftName <> "" Then btnLeft.Text = buttonLeftName
        If buttonMidName <> "" Then btnMid.Text = buttonMidName
        If buttonRightName <> "" Then btnRight.Text = buttonRightName
        ' An empty caption hides this button instead of keeping a default caption, as the other
        ' three do. While it is hidden it cannot be clicked, so FarLeftButton cannot be returned.
        If buttonFarLeft = "" Then
            btnFarLeft.Visible = False
        Else
            btnFarLeft.Text = buttonFarLeft
        End If
        ' These two are copied even when empty, so a caller that skips them replaces the designer
        ' text.
        msgText.Text = Message
        Me.Text = FormName
    End Sub

    '---------------------------------------------------------------------------------
    ' btnLeft_Click
    '---------------------------------------------------------------------------------
    Private Sub btnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft.Click
        ' The result is stored before Close so it is already set when the caller regains control
        ' and reads it.
        Me.ResultCustom = Responses.LeftButton
        Me.Close()
    End Sub
    '---------------------------------------------------------------------------------
    ' btnMid_Click
    '---------------------------------------------------------------------------------
    Private Sub btnMid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMid.Click
        Me.ResultCustom = Responses.MidButton
        Me.Close()
    End Sub

    '---------------------------------------------------------------------------------
    ' btnRight_Click
    '---------------------------------------------------------------------------------
    Private Sub btnRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight.Click
        Me.ResultCustom = Responses.RightButton
        Me.Close()
    End Sub

    '---------------------------------------------------------------------------------
    ' btnFarLeft_Click
    '---------------------------------------------------------------------------------
    Private Sub btnFarLeft_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFarLeft.Click
        Me.ResultCustom = Responses.FarLeftButton
        Me.Close()
    End Sub
    '---------------------------------------------------------------------------------
    ' LinkLabel1_LinkClicked
    '---------------------------------------------------------------------------------
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

    End Sub

    '---------------------------------------------------------------------------------
    ' LinkLabel2_LinkClicked
    '---------------------------------------------------------------------------------
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

    End Sub
End Class
