''' <summary>
''' Switches the import between metric and imperial input: when a unit radio button becomes checked,
''' the scale label and default scale are reset and each text box in grpCoord is converted to the
''' new unit. If LenU is DistanceUnit.i, the scale also goes through dvToDMConversion.
''' </summary>
Public Class frmImportDataMine

    Private Sub rbImperial_Click(sender As Object, e As EventArgs) Handles rbImperial.CheckedChanged
        ' CheckedChanged also fires for the button being unchecked, so this guard makes only the
        ' newly checked button convert the coordinates, once per switch.
        If rbImperial.Checked Then
            lblScale.Text = "Scale (ft)"
            nmScale.Value = 0.305
            ' Val reads only a leading number, so an empty or non-numeric box becomes 0 after
            ' conversion.
            For Each control In grpCoord.Controls.OfType(Of TextBox).ToList
                control.Text = FormatMeasure(ConvertValue(Val(control.Text), UnitRate.DistanceUnit.m, UnitRate.DistanceUnit.f))
            Next
            If LenU = UnitRate.DistanceUnit.i Then
                nmScale.Value = dvToDMConversion(nmScale.Value)
                lblScale.Text = $"Scale ({MethodsUnitRate.GetNameOf(UnitRate.DistanceUnit.i)})"
            End If
        End If
    End Sub

    Private Sub rbMetric_Click(sender As Object, e As EventArgs) Handles rbMetric.CheckedChanged
        If rbMetric.Checked Then
            lblScale.Text = "Scale (m)"
            nmScale.Value = 1
            For Each control In grpCoord.Controls.OfType(Of TextBox).ToList
                control.Text = FormatMeasure(ConvertValue(Val(control.Text), UnitRate.DistanceUnit.f, UnitRate.DistanceUnit.m))
            Next
            If LenU = UnitRate.DistanceUnit.i Then
                nmScale.Value = dvToDMConversion(nmScale.Value)
                lblScale.Text = $"Scale ({MethodsUnitRate.GetNameOf(UnitRate.DistanceUnit.i)})"
            End If
        End If
    End Sub

End Class
