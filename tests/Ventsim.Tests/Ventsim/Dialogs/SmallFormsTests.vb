Imports System.IO
Imports Xunit

Namespace Ventsim.Dialogs

    ''' <summary>The small forms (licence agreement, time entry, survey values, file note).</summary>
    <Collection("MainWindow")>
    Public Class SmallFormsTests

        ' The agreement shipped beside the program is read into the box when the form loads.
        <Fact>
        Public Sub EulaShowsTheShippedLicenceText()
            Dim shipped = File.ReadAllText(Path.Combine(Global.Ventsim.My.Application.Info.DirectoryPath, "license.txt"))
            Using eula As New Global.Ventsim.ViewEULA()
                eula.Show()
                Assert.StartsWith("END USER LICENCE AGREEMENT", eula.RichTextBox1.Text)
                Assert.Equal(shipped.Replace(vbCrLf, vbLf).Replace("?", ","), eula.RichTextBox1.Text.Replace(vbCrLf, vbLf))
            End Using
        End Sub

        ' Typing in the seconds box raises TimeChanged with the whole seconds; text that is not a
        ' number reads as 0, and a half rounds to even.
        <Fact>
        Public Sub TimeControlRaisesTheRoundedSecondsAsTheyAreTyped()
            Using t As New Global.VentsimUI.UserTimeControl()
                Dim seen As New List(Of Integer)
                AddHandler t.TimeChanged, Sub(total) seen.Add(total)
                t.TextBoxS1.Text = "2.5"
                t.TextBoxS1.Text = "abc"
                t.TextBoxS1.Text = "3.5"
                Assert.Equal({2, 0, 4}, seen.ToArray())
                t.TotalTime = 90
                Assert.Equal("90.0", t.TextBoxS1.Text)
            End Using
        End Sub

        ' The total counts the hours and minutes boxes too: 1 h 2 min 90.5 s is 3810.5 s.
        <Fact>
        Public Sub TimeControlTotalCountsHoursAndMinutes()
            Using t As New Global.VentsimUI.UserTimeControl()
                t.TextBoxH1.Text = "1"
                t.TextBoxM1.Text = "2"
                t.TextBoxS1.Text = "90.5"
                Assert.Equal(3810.5F, t.TotalTime)
            End Using
        End Sub

        ' Choosing linear resistance enables its box and disables the fixed one, and back.
        <Fact>
        Public Sub SurveyDiffOptionsSwitchTheResistanceBoxes()
            Using f As New Global.Ventsim.frmSurveyDiff()
                f.Show()
                f.optLinearR.Checked = True
                Assert.True(f.txtResistanceLinear.Enabled)
                Assert.False(f.txtFixed.Enabled)
                f.optFixedR.Checked = True
                Assert.False(f.txtResistanceLinear.Enabled)
                Assert.True(f.txtFixed.Enabled)
                Assert.False(f.optFixK.Enabled)
            End Using
        End Sub

        ' Closing the note only hides it, so the caller can still read what was typed.
        <Fact>
        Public Sub FileNoteClosingHidesAndKeepsTheText()
            Dim f As New Global.Ventsim.frmFileNote()
            f.Show()
            Assert.Equal("Edit Filename", f.Text)
            f.textBox.Text = "Level 3 survey"
            f.Close()
            Assert.False(f.IsDisposed)
            Assert.False(f.Visible)
            Assert.Equal("Level 3 survey", f.textBox.Text)
            f.Dispose()
        End Sub

    End Class

End Namespace
