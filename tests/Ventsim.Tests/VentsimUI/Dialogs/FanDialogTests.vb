Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The regulator suggestion and fan loss dialogs.</summary>
    Public Class FanDialogTests

        ' With a regulator of specific orifice area in the project, the list shows each unique
        ' number with its resistance, and OK keeps the chosen unique number.
        <Fact>
        Public Sub SuggestRegulatorListsUniquesWithTheirResistances()
            SimData.Regulators(vSimConst.ITEM_NONE).orifice_area = "2.5"
            Dim r As New List(Of Double) From {3.0, 0.25}
            Dim den As New List(Of Double) From {1.2, 1.2}
            Dim area As New List(Of Double) From {10, 12}
            Dim opening As New List(Of Double) From {50, 100}
            Dim uniques As New List(Of Integer) From {7, 9}
            Using d As New dlgSuggestRegulator(r, den, area, opening, uniques)
                d.Show()
                Assert.Equal(2, d.cmbRegulator.Items.Count)
                Assert.Equal("7.0", d.cmbRegulator.Text)
                Assert.Equal(3.0, Double.Parse(d.cmbRegulator.SelectedValue))
                d.cmbRegulator.SelectedIndex = 1
                d.OK_Button.PerformClick()
                Assert.Equal(9, d.currentRegulator)
            End Using
        End Sub

        ' Without a uniques list the rows are numbered by their place in the list, and OK returns
        ' the chosen place.
        <Fact>
        Public Sub SuggestRegulatorWithoutUniquesNumbersRowsByPlace()
            SimData.Regulators(vSimConst.ITEM_NONE).orifice_area = "2.5"
            Dim r As New List(Of Double) From {3.0, 0.25}
            Dim den As New List(Of Double) From {1.2, 1.2}
            Dim area As New List(Of Double) From {10, 12}
            Dim opening As New List(Of Double) From {50, 100}
            Using d As New dlgSuggestRegulator(r, den, area, opening)
                d.Show()
                Assert.Equal(2, d.cmbRegulator.Items.Count)
                Assert.Equal("0.0", d.cmbRegulator.Text)
                d.cmbRegulator.SelectedIndex = 1
                d.OK_Button.PerformClick()
                Assert.Equal(1, d.currentRegulator)
            End Using
        End Sub

        ' Typing keeps only what a number may hold, and the unit labels sit right of their boxes.
        <Fact>
        Public Sub FanLossKeepsDigitsAndPlacesUnitLabels()
            Using d As New dlgFanLoss()
                d.Show()
                d.nmp1.Text = "1a2" & Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator & "5x"
                Assert.Equal("12" & Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator & "5", d.nmp1.Text)
                Assert.Equal(d.TxtR1.Right + 15, d.lblUnitR.Left)
            End Using
        End Sub
    End Class
End Namespace
