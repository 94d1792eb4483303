' Provides a simulation control dialog that reports user actions through public flags instead of
' return values. Button handlers set Pause or StepButton, and the close events set IsClosed. Both
' checkboxes write their state straight into shared simulation settings. CompletedSim hides the
' dialog from code.
Imports VentsimGraph.clsGraph
Imports VentsimData
Imports VentsimGraph
Imports VentsimObjects.Fan
Imports VentsimObjects
Imports VentsimSimulation

Public Class dlgDynamicSim


    Public TimeOpen As Integer
    Public Message As String
    Public Pause As Boolean

    ''' <summary>
    ''' Set by both FormClosing and FormClosed, so it is True whichever close event runs.
    ''' </summary>
    Public IsClosed As Boolean

    ''' <summary>
    ''' Indicates whether the step button has been pressed
    ''' </summary>
    Public StepButton As Boolean

    ''' <summary>
    ''' Boolean value once the sim is completed
    ''' </summary>
    Public SimCompleted As Boolean

    Private Sub DlgDynamicSim_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        IsClosed = True
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click


        ' Hiding rather than closing leaves IsClosed False and keeps the form instance usable;
        ' DoEvents processes pending messages so the hide takes effect at once.
        Me.Hide()
        Application.DoEvents()

    End Sub

    Private Sub btnPause_Click(sender As Object, e As EventArgs) Handles btnPause.Click
        ' Only ever set to True in this class; nothing here resets it.
        Pause = True


    End Sub

    Private Sub frmToolbar_TabIndexChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub btnStep_Click(sender As Object, e As EventArgs) Handles btnStep.Click
        StepButton = True
        ' Stepping both raises the flag and hides the dialog.
        Me.Hide()

    End Sub


    Private Sub dlgDynamicSim_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Const MINWIDTH As Integer = 40

        Dim panelWidth As Integer

        If (Me.Width > MINWIDTH) Then
            panelWidth = Me.Width - 20
        Else
            panelWidth = MINWIDTH
        End If

        Me.Invalidate()

    End Sub


    Private Sub dlgDynamicSimClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        IsClosed = True

    End Sub

    Private Sub ChkDynaConstrain_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDynaConstrain.CheckedChanged
        ' Each toggle applies immediately to the shared setting.
        LightsOut.Constrained = ChkDynaConstrain.Checked

    End Sub

    Private Sub ChkDiffusion_CheckedChanged(sender As Object, e As EventArgs) Handles chkDiffusion.CheckedChanged

        Globals.Ventsim.Options.Modes = chkDiffusion.Checked


    End Sub

    Private Sub scrollConstrain_Scroll(sender As Object, e As EventArgs)


    End Sub

    Public Sub CompletedSim()

        Me.Hide()
        Application.DoEvents()

    End Sub

End Class
