Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>What the small dialogs show, keep and let the user reach.</summary>
    Public Class DialogStateTests

        ' After one path, a selection of several paths leaves no detail of the first one behind.
        <Fact>
        Public Sub EscapeRoutesClearThePathDetailsForSeveralPaths()
            Using d As New dlgEscapeRoutes()
                Dim path As New EmergencyPathInfo With {.Destination = New EscapeDestination With {.Name = "Refuge 2"}, .PathNum = 4}
                d.ChartPathSelectedChanged(Nothing, New List(Of EmergencyPathInfo) From {path})
                d.ChartPathSelectedChanged(Nothing, New List(Of EmergencyPathInfo) From {path, path})
                Assert.Equal({"", "N/A", ""}, {d.ChartInfo_DestinationName.Text, d.ChartInfo_PathNumber.Text, d.ChartInfo_TWA8Hours.Text})
            End Using
        End Sub

        ' The note dialog holds a text box across its width that takes the note's text.
        <Fact>
        Public Sub NoteDialogShowsItsTextBox()
            Using d As New dlgNote()
                d.Show()
                d.RichTextBox.Text = "Check the fan at level 3"
                Assert.True(d.RichTextBox.Visible AndAlso d.RichTextBox.Width > d.ClientSize.Width \ 2)
                Assert.Equal("Check the fan at level 3", d.RichTextBox.Text)
            End Using
        End Sub

        ' The scale manager lets its owner's close go on; only the user's close is turned into
        ' hiding it.
        <Fact>
        Public Sub ScaleManagerLetsItsOwnerClose()
            Using d As New dlgScaleManager()
                Dim e As New FormClosingEventArgs(CloseReason.FormOwnerClosing, False)
                GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, {e})
                Assert.False(e.Cancel)
            End Using
        End Sub

        ' Text that is no number is reported, not taken as 0.
        <Fact>
        Public Sub SurveyDiffReportsAnAirflowThatIsNoNumber()
            Using d As New dlgSurveyDiff()
                d.Show()
                d.optFixedR.Checked = True
                d.optLinearR.Checked = True
                d.txtAirflow.Text = "abc"
                Assert.Single(ShownMessages(Sub() d.OK_Button.PerformClick()))
            End Using
        End Sub

        ' The OK and Cancel buttons lie inside the dialogs, where the user can click them.
        <Fact>
        Public Sub DialogButtonsLieInsideTheClientArea()
            Using d As New dlgFanLoss()
                d.Show()
                Assert.True(d.btnOK.Bottom <= d.ClientSize.Height AndAlso d.btnCancel.Bottom <= d.ClientSize.Height)
            End Using
            Using d As New dlgStatic()
                d.Show()
                Assert.True(d.GroupBox3.Bottom <= d.ClientSize.Height)
                Assert.Same(d.TableLayoutPanel2, d.checkRun.Parent)
                Assert.Same(d.TableLayoutPanel2, d.HRA1.Parent)
            End Using
        End Sub
    End Class
End Namespace
