Imports Xunit

Namespace Ventsim.Dialogs

    ''' <summary>The dynamic simulation dialog's options, step and pause.</summary>
    <Collection("MainWindow")>
    Public Class DynamicSimTests

        ' The check boxes set the run options; Step marks the step and hides the dialog, which
        ' stays open.
        <Fact>
        Public Sub OptionsAndStepAreTakenFromTheDialog()
            Using f As New Global.Ventsim.dlgDynamicSim()
                f.Show()
                f.chkDiffusion.Checked = False
                f.ChkDynaConstrain.Checked = False
                Assert.False(Global.Ventsim.Globals.Ventsim.Options.Modes)
                Assert.False(Global.Ventsim.LightsOut.Constrained)
                f.btnPause.PerformClick()
                Assert.True(f.Pause)
                f.btnStep.PerformClick()
                Assert.True(f.StepButton)
                Assert.False(f.Visible)
                Assert.False(f.IsClosed)
                f.ChkDynaConstrain.Checked = True
                Assert.True(Global.Ventsim.LightsOut.Constrained)
            End Using
        End Sub

        ' Closing the dialog marks it closed.
        <Fact>
        Public Sub ClosingMarksTheDialogClosed()
            Dim f As New Global.Ventsim.dlgDynamicSim()
            f.Show()
            f.Close()
            Assert.True(f.IsClosed)
        End Sub

    End Class

End Namespace
