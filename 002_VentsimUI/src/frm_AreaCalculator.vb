' Calculates a cross-sectional area from up to three width/height pairs, averaged, minus up to
' three subtracted areas. Every change to a width, height or subtraction box reruns
' UpdateCalculatedValues. UpdateCalculatedValues caches the last numeric readings in the Saved
' fields and publishes the result in TotalAreaVal and the TotalArea box. Switching units rescales
' the boxes in place by 0.3048 metres per foot. IsMetric records which unit system the box
' contents are currently in.
Imports NLog

Public Class frm_AreaCalculator
    ''' <summary>
    ''' Of these result fields, only TotalAreaVal is assigned within this class.
    ''' </summary>
    Public AverageWidthVal As Single
    Public AverageHeightVal As Single
    Public TotalSubtractionsVal As Single
    Public TotalAreaVal As Single

    ''' <summary>
    ''' Hold the last numeric value seen in each width/height box. A box that becomes empty or
    ''' non-numeric keeps its previous value here, because IsNumeric("") is False and the update is
    ''' skipped.
    ''' </summary>
    Public SavedWidth1 As Single
    Public SavedWidth2 As Single
    Public SavedWidth3 As Single
    Public SavedHeight1 As Single
    Public SavedHeight2 As Single
    Public SavedHeight3 As Single

    Private ConnString As String

    ''' <summary>
    ''' Records the unit system the box contents are in, so reselecting the current unit does not
    ''' convert the values a second time.
    ''' </summary>
    Public IsMetric As Boolean
    ''' <summary>
    ''' While True, unit changes only skip conversion and relabelling, so selecting the unit during
    ''' setup leaves the entered values untouched.
    ''' </summary>
    Public SetUnitsFromLoad As Boolean

    Private Shared Logger As Logger = LogManager.GetCurrentClassLogger()

    Public Sub New(ByVal ConnStringVal As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ConnString = ConnStringVal
    End Sub

    Private Sub UnitsSetting_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UnitsSetting.SelectedIndexChanged

        If SetUnitsFromLoad = True Then Exit Sub

        ' The IsMetric check stops an already-metric form from being scaled again.
        If (UnitsSetting.SelectedItem = "Metric" And IsMetric = False) Then
            ' Each assignment raises TextChanged and recalculates the area. Intermediate totals
            ' may therefore mix units until every box has been converted.
            If ValidateNumber(Width1.Text) Then Width1.Text = Width1.Text * 0.3048
            If ValidateNumber(Height1.Text) Then Height1.Text = Height1.Text * 0.3048
            ' Areas scale by the square of the length factor. For example, 100 sq ft becomes
            ' 9.290304 sq m, while 10 ft becomes 3.048 m.
            If ValidateNumber(Subtractions1.Text) Then Subtractions1.Text = Subtractions1.Text * 0.3048 * 0.3048

            If ValidateNumber(Width2.Text) Then Width2.Text = Width2.Text * 0.3048
            If ValidateNumber(Height2.Text) Then Height2.Text = Height2.Text * 0.3048
            If ValidateNumber(Subtractions2.Text) Then Subtractions2.Text = Subtractions2.Text * 0.3048 * 0.3048

            If ValidateNumber(Width3.Text) Then Width3.Text = Width3.Text * 0.3048
            If ValidateNumber(Height3.Text) Then Height3.Text = Height3.Text * 0.3048
            If ValidateNumber(Subtractions3.Text) Then Subtractions3.Text = Subtractions3.Text * 0.3048 * 0.3048

            'Need to update the width and height values for cancel
            If ValidateNumber(Width1.Text) Then SavedWidth1 = CSng(Width1.Text)
            If ValidateNumber(Height1.Text) Then SavedHeight1 = CSng(Height1.Text)

            If ValidateNumber(Width2.Text) Then SavedWidth2 = CSng(Width2.Text)
            If ValidateNumber(Height2.Text) Then SavedHeight2 = CSng(Height2.Text)

            If ValidateNumber(Width3.Text) Then SavedWidth3 = CSng(Width3.Text)
            If ValidateNumber(Height3.Text) Then SavedHeight3 = CSng(Height3.Text)

            IsMetric = True


        ElseIf (UnitsSetting.SelectedItem = "English" And IsMetric = True) Then
            ' Dividing by 0.3048 reverses the metric conversion, so 3.048 m returns to 10 ft.
            If ValidateNumber(Width1.Text) Then Width1.Text = Width1.Text / 0.3048
            If ValidateNumber(Height1.Text) Then Height1.Text = Height1.Text / 0.3048
            If ValidateNumber(Subtractions1.Text) Then Subtractions1.Text = Subtractions1.Text / 0.3048 / 0.3048

            If ValidateNumber(Width2.Text) Then Width2.Text = Width2.Text / 0.3048
            If ValidateNumber(Height2.Text) Then Height2.Text = Height2.Text / 0.3048
            If ValidateNumber(Subtractions2.Text) Then Subtractions2.Text = Subtractions2.Text / 0.3048 / 0.3048

            If ValidateNumber(Width3.Text) Then Width3.Text = Width3.Text / 0.3048
            If ValidateNumber(Height3.Text) Then Height3.Text = Height3.Text / 0.3048
            If ValidateNumber(Subtractions3.Text) Then Subtractions3.Text = Subtractions3.Text / 0.3048 / 0.3048

            'Need to update the width and height values for cancel
            If ValidateNumber(Width1.Text) Then SavedWidth1 = CSng(Width1.Text)
            If ValidateNumber(Height1.Text) Then SavedHeight1 = CSng(Height1.Text)

            If ValidateNumber(Width2.Text) Then SavedWidth2 = CSng(Width2.Text)
            If ValidateNumber(Height2.Text) Then SavedHeight2 = CSng(Height2.Text)

            If ValidateNumber(Width3.Text) Then SavedWidth3 = CSng(Width3.Text)
            If ValidateNumber(Height3.Text) Then SavedHeight3 = CSng(Height3.Text)

            IsMetric = False

        End If

        ' Runs after either branch, and also when neither branch converted anything, so the
        ' headings always match the selected item.
        RelabelUnits()

    End Sub

    ''' <summary>
    ''' Any selection other than "Metric", including none, gets the feet labels.
    ''' </summary>
    Public Sub RelabelUnits()
        If UnitsSetting.SelectedItem = "Metric" Then
            Me.WidthHeading.Text = "Width (m):"
            Me.HeightHeading.Text = "Height (m):"
            Me.SubtractionsHeading.Text = "Subtractions (sq m):"
        Else
            Me.WidthHeading.Text = "Width (ft):"
            Me.HeightHeading.Text = "Height (ft):"
            Me.SubtractionsHeading.Text = "Subtractions (sq ft):"
        End If
    End Sub

    Private Sub Width1_TextChanged(sender As Object, e As EventArgs) Handles Width1.TextChanged, Width2.TextChanged, Width3.TextChanged
        UpdateCalculatedValues()
    End Sub

    ''' <summary>
    ''' The first width/height pair must both be non-zero before any total is produced. Otherwise
    ''' the TotalArea box keeps its previous text.
    ''' </summary>
    Public Sub UpdateCalculatedValues()
        Dim TotalSubtractions As Single

        ' Subtraction boxes that are empty or not numbers count as zero.
        If ValidateNumber(Subtractions1.Text) Then
            TotalSubtractions += Subtractions1.Text
        End If

        If ValidateNumber(Subtractions2.Text) Then
            TotalSubtractions += Subtractions2.Text
        End If

        If ValidateNumber(Subtractions3.Text) Then
            TotalSubtractions += Subtractions3.Text
        End If

        ' Copying into the Saved fields here lets the averaging below use the last valid entry for
        ' each box.
        If ValidateNumber(Width1.Text) = True Then
            SavedWidth1 = CSng(Width1.Text)
        End If
        If ValidateNumber(Height1.Text) = True Then
            SavedHeight1 = CSng(Height1.Text)
        End If


        If ValidateNumber(Width2.Text) = True Then
            SavedWidth2 = CSng(Width2.Text)
        End If
        If ValidateNumber(Height2.Text) = True Then
            SavedHeight2 = CSng(Height2.Text)
        End If


        If ValidateNumber(Width3.Text) = True Then
            SavedWidth3 = CSng(Width3.Text)
        End If
        If ValidateNumber(Height3.Text) = True Then
            SavedHeight3 = CSng(Height3.Text)
        End If


        If SavedWidth1 <> 0 AndAlso SavedHeight1 <> 0 Then

            ' The values are sums at this point and become averages only after the divisions
            ' below. If only pair 1 is set, the sums are used undivided.
            Dim AverageWidth As Single = SavedWidth1 + SavedWidth2 + SavedWidth3
            Dim AverageHeight As Single = SavedHeight1 + SavedHeight2 + SavedHeight3


            ' Both extra pairs are set, so divide by 3. For example, widths 4, 5, 6 give an
            ' average of 5.
            If SavedWidth2 <> 0 AndAlso SavedHeight2 <> 0 AndAlso SavedWidth3 <> 0 AndAlso SavedHeight3 <> 0 Then
                'There are three widths and heights to average
                AverageWidth = AverageWidth / 3
                AverageHeight = AverageHeight / 3

            ElseIf SavedWidth2 <> 0 AndAlso SavedHeight2 <> 0 OrElse SavedWidth3 <> 0 AndAlso SavedHeight3 <> 0 Then
                'there are two widths and heights to average

                AverageWidth = AverageWidth / 2
                ' Example: widths 4, 5, 0 and heights 3, 3, 0 give sums of 9 and 6, which become
                ' averages of 4.5 and 3.
                AverageHeight = AverageHeight / 2

            End If

            ' Continuing that example with subtractions of 1.5: 4.5 × 3 − 1.5 = 12.
            Dim TotalArea As Single = AverageWidth * AverageHeight - TotalSubtractions

            ' Both branches store the same value, because the box values are already in the
            ' selected unit.
            If UnitsSetting.SelectedItem = "Metric" Then
                TotalAreaVal = TotalArea
                Me.TotalArea.Text = Math.Round(TotalArea, 4)
            Else
                TotalAreaVal = TotalArea
                Me.TotalArea.Text = Math.Round(TotalArea, 4)
            End If

        End If
    End Sub

    Private Sub okButton_Click()

    End Sub

    Private Sub cancelButton_Click()

    End Sub

    ''' <summary>
    ''' Uses VB's IsNumeric, which rejects empty text. This is how blank boxes are counted as zero
    ''' or skipped.
    ''' </summary>
    Public Function ValidateNumber(ByVal NumberEntry As String) As Boolean
        Return IsNumeric(NumberEntry)
    End Function

    Private Sub Width1_KeyPress(sender As Object, e As System.ComponentModel.CancelEventArgs)


    End Sub

    Private Sub Height1_TextChanged(sender As Object, e As EventArgs) Handles Height1.TextChanged, Height2.TextChanged, Height3.TextChanged
        UpdateCalculatedValues()
    End Sub

    ''' <summary>
    ''' Editing any subtraction box, or the total-subtractions box, reruns the full calculation.
    ''' </summary>
    Private Sub TotalSubtractions_TextChanged(sender As Object, e As EventArgs) Handles TotalSubtractions.TextChanged, Subtractions1.TextChanged, Subtractions2.TextChanged, Subtractions3.TextChanged
        UpdateCalculatedValues()
    End Sub

    Private Sub ValidateAverageWidth()
    End Sub

    Private Sub ValidateAverageHeight()
    End Sub

End Class
