Imports Xunit
Imports Ventsim

Namespace Ventsim.Dialogs

    ''' <summary>The duct build dialog restores the saved duct, checks it and saves it.</summary>
    <Collection("MainWindow")>
    Public Class DuctBuildTests

        Private Shared Sub SaveDuct(interval As Single)
            DuctBuild.saveR = 4
            DuctBuild.saveSize = 0.3
            DuctBuild.saveinterval = interval
            DuctBuild.saveLeakFact = 0.25
            DuctBuild.saveDuctFrict = 150
            DuctBuild.saveOffset = New SharpDX.Vector3(1, -2, 3.5)
        End Sub

        ' A lightweight duct saved earlier is shown again, its offsets go back to the visual
        ' options, and OK closes the dialog once the duct is valid. (Creating the dialog selects
        ' its first duct type, so the saved duct is set after it is made.)
        <Fact>
        Public Sub SavedDuctIsShownValidatedAndAccepted()
            Using f As New frmDuctBuild()
                SaveDuct(12.5)
                f.Show()
                f.ShowData()
                Assert.Equal("Lightweight Duct", f.CmbRTypeDuct.Text)
                Assert.Equal(4, DuctBuild.saveR)
                Assert.Equal("12.50", f.txtPathInterval.Text)
                Assert.Equal("0.25", f.txtLeakageFactor.Text)
                Assert.Equal("150.00", f.txtDuctFriction.Text)
                Assert.Equal(-2.0F, VisualOptions.Offset.Y)
                f.btnOK.PerformClick()
                Assert.Equal(DialogResult.OK, f.DialogResult)
                Assert.False(f.Visible)
            End Using
        End Sub

        ' A path interval of 0 is not valid: OK leaves the dialog open with no result.
        <Fact>
        Public Sub ZeroIntervalKeepsTheDialogOpen()
            Using f As New frmDuctBuild()
                SaveDuct(0)
                f.Show()
                f.ShowData()
                f.btnOK.PerformClick()
                Assert.Equal(DialogResult.None, f.DialogResult)
                Assert.True(f.Visible)
            End Using
        End Sub

        ' Choosing a duct type sets its code and diameter: collapsible duct is code 7, 0.076 m.
        <Theory>
        <InlineData(1, 2, 0.1F)>
        <InlineData(5, 4, 0.305F)>
        <InlineData(6, 7, 0.076F)>
        Public Sub DuctTypeSetsCodeAndDiameter(index As Integer, code As Integer, diameter As Single)
            Using f As New frmDuctBuild()
                f.CmbRTypeDuct.SelectedIndex = index
                Assert.Equal(code, DuctBuild.saveR)
                Assert.Equal(diameter, DuctBuild.saveSize, 3)
            End Using
        End Sub

        ' A saved collapsible duct with an older size shows the size its type gives.
        <Fact>
        Public Sub ShownSizeIsTheDuctTypeSize()
            Using f As New frmDuctBuild()
                SaveDuct(12.5)
                DuctBuild.saveR = 7
                f.Show()
                f.ShowData()
                Assert.Equal("0.08", f.lblDiameter.Text)
                Assert.Equal("0.08", f.txtSize.Text)
            End Using
        End Sub

        ' Cancel puts back the duct the dialog opened with.
        <Fact>
        Public Sub CancelRestoresTheSavedDuct()
            Using f As New frmDuctBuild()
                SaveDuct(12.5)
                f.Show()
                f.ShowData()
                f.CmbRTypeDuct.SelectedIndex = 6
                f.txtLeakageFactor.Text = "0.9"
                DuctBuild.saveLeakFact = 0.9
                f.btnCancel.PerformClick()
                Assert.Equal(4, DuctBuild.saveR)
                Assert.Equal(0.305F, DuctBuild.saveSize, 3)
                Assert.Equal(0.25F, DuctBuild.saveLeakFact)
                Assert.Equal(12.5F, DuctBuild.saveinterval)
                Assert.Equal(-2.0F, DuctBuild.saveOffset.Y)
            End Using
        End Sub

    End Class

End Namespace
