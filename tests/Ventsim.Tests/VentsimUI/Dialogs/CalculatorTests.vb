Imports System.Reflection
Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The area calculator, the caving blast volumes and the survey dialogs.</summary>
    Public Class CalculatorTests

        Private Shared Function Fill(values As String()) As frm_AreaCalculator
            Dim f As New frm_AreaCalculator("")
            f.SetUnitsFromLoad = True
            f.UnitsSetting.SelectedItem = "Metric"
            f.IsMetric = True
            f.SetUnitsFromLoad = False
            Dim boxes = {f.Width1, f.Height1, f.Subtractions1, f.Width2, f.Height2, f.Subtractions2, f.Width3, f.Height3, f.Subtractions3}
            For i = 0 To boxes.Length - 1
                boxes(i).Text = values(i)
            Next
            Return f
        End Function

        ' Two width/height pairs (3 x 2 and 5 x 4 m) average to 4 x 3 = 12 sq m, less 1 sq m of
        ' subtractions; switching to English gives the same area in square feet.
        <Fact>
        Public Sub AreaCalculatorAveragesTwoPairsAndConvertsToFeet()
            Using f = Fill({"3", "2", "1", "5", "4", "0", "0", "0", "0"})
                Assert.Equal(11.0F, f.TotalAreaVal, 3)
                f.UnitsSetting.SelectedItem = "English"
                Assert.False(f.IsMetric)
                Assert.Equal(11 / 0.3048 / 0.3048, f.TotalAreaVal, 1)
                Assert.Equal("Width (ft):", f.WidthHeading.Text)
            End Using
        End Sub

        ' A box that is empty or not a number is skipped: the row keeps its last good value, and
        ' nothing is calculated until the first row has both.
        <Fact>
        Public Sub AreaCalculatorSkipsBoxesThatAreNotNumbers()
            Using f = Fill({"3", "", "", "", "", "", "", "", ""})
                Assert.False(f.ValidateNumber("abc"))
                Assert.Equal("", f.TotalArea.Text)
                f.Height1.Text = "2"
                f.Width2.Text = "x"
                Assert.Equal("6", f.TotalArea.Text)
            End Using
        End Sub

        ' Only the first row filled: switching units converts it and leaves the unused boxes empty.
        <Fact>
        Public Sub AreaCalculatorSwitchesUnitsWithUnusedRows()
            Using f = Fill({"3", "2", "", "", "", "", "", "", ""})
                f.UnitsSetting.SelectedItem = "English"
                Assert.Equal(6 / 0.3048 / 0.3048, f.TotalAreaVal, 1)
                Assert.Equal("", f.Width2.Text)
                f.UnitsSetting.SelectedItem = "Metric"
                Assert.Equal(6.0F, f.TotalAreaVal, 3)
            End Using
        End Sub

        ' A subtraction box holding a part-typed number such as "." counts as zero until it is one.
        <Fact>
        Public Sub AreaCalculatorCountsPartTypedSubtractionAsZero()
            Using f = Fill({"3", "2", "", "", "", "", "", "", ""})
                f.Subtractions1.Text = "."
                Assert.Equal(6.0F, f.TotalAreaVal, 3)
                f.Subtractions1.Text = ".5"
                Assert.Equal(5.5F, f.TotalAreaVal, 3)
            End Using
        End Sub

        ' The cylinder from a 0.5 m diameter and the ellipse from a 0.5 x 0.5 m base, both 2 m high.
        <Fact>
        Public Sub CavingBlastVolumesOfCylinderAndEllipse()
            Using d As New dlgCavingBlast()
                d.nmDiameter.Value = 0.5D
                d.nmLength.Value = 0.5D
                d.nmWidth.Value = 0.5D
                d.txtCaveHeight.Text = "2"
                Dim volume = Function(name As String) GetType(dlgCavingBlast).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, Nothing)
                Assert.Equal(0.39D, volume("CaveVol"))
                Assert.Equal(0.39D, volume("EllipticVol"))
            End Using
        End Sub

        ' Fixed resistance reads only the fixed box; switching to linear zeroes it.
        <Fact>
        Public Sub SurveyDiffReadsTheChosenResistance()
            Using d As New dlgSurveyDiff()
                d.Show()
                d.optFixedR.Checked = True
                d.txtFixed.Text = "0.25"
                d.OK_Button.PerformClick()
                Assert.Equal(0.25F, d.resistanceFixed)
                d.optLinearR.Checked = True
                Assert.Equal("0", d.txtFixed.Text)
                d.txtAirflow.Text = "12.5" : d.txtPressure.Text = "40"
                d.OK_Button.PerformClick()
                Assert.Equal({12.5F, 40.0F}, {d.airflow, d.pressure})
            End Using
        End Sub

        ' The fixed-K option shows the fixed box; P/Q shows the linear one; linear R shows length.
        <Fact>
        Public Sub SurveyBaroShowsTheInputsOfTheChosenMethod()
            Using d As New dlgSurveyBaro()
                d.Show()
                d.optFixK.Checked = True
                Assert.True(d.txtFixed.Visible)
                Assert.False(d.txtResistanceLinear.Visible)
                d.OptPQ.Checked = True
                Assert.False(d.txtFixed.Visible)
                Assert.True(d.txtResistanceLinear.Visible)
                d.optFixedR.Checked = True
                Assert.False(d.txtLength.Visible)
                d.optLinearR.Checked = True
                Assert.True(d.txtLength.Visible)
            End Using
        End Sub

        ' The exit point's humidity box is shown in the exit group, clear of the group's other boxes.
        <Fact>
        Public Sub SurveyBaroShowsTheExitHumidityBox()
            Using d As New dlgSurveyBaro()
                d.Show()
                Assert.Same(d.grpLower, d.txtRHLow.Parent)
                Assert.True(d.txtRHLow.Visible)
                For Each c As Control In d.grpLower.Controls
                    If c IsNot d.txtRHLow Then Assert.False(c.Bounds.IntersectsWith(d.txtRHLow.Bounds), c.Name)
                Next
            End Using
        End Sub
    End Class
End Namespace
