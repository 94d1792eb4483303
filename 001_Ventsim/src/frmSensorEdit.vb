' Edits one sensor record in a dialog that is hidden rather than disposed, so the same form can be
' reused. Assigning SelectedItem copies the sensor's fields into the controls and runs the Load
' helpers. Editing the description or choosing an equipment type raises the ChangeMade flag. On
' closing, a raised flag brings up a Yes/No/Cancel prompt, and only Yes writes the controls back
' into the same sensor object.
Imports VentsimObjects
Imports VentsimData

Public Class frmSensorEdit


    ''' <summary>
    ''' The backing store for SelectedItem. Assigning it directly skips the display refresh, and a
    ''' Yes on closing writes the edits into this object.
    ''' </summary>
    Public Property _SelectedItem As TypeVentsimSensor
    Public Property SelectedItem() As TypeVentsimSensor
        Get
            Return _SelectedItem
        End Get
        Set(ByVal value As TypeVentsimSensor)

            _SelectedItem = value
            ' Fills the basic controls first, then the Load helpers run on the same item.
            UpdateSelectedItemInDisplay(_SelectedItem)

            LoadSensorID(_SelectedItem)
            LoadSensorType(_SelectedItem)
            LoadMappedAirway(_SelectedItem)
            LoadEquipType(_SelectedItem)

        End Set
    End Property

    ''' <summary>
    ''' Only reads the sensor. The ID label shows the ID followed by a comma.
    ''' </summary>
    Private Sub UpdateSelectedItemInDisplay(ByRef a As TypeVentsimSensor)

        LblNumber.Text = CStr(a.ID) & ","
        txtDescription.Text = a.SensorName
        chkActivate.Checked = a.Active
        ' An alarm checkbox is ticked exactly when its limit is not Nothing.
        chkAlarmHigh.Checked = Not a.Alarm_High Is Nothing
        chkAlarmLow.Checked = Not a.Alarm_Low Is Nothing
        ' Example: Alarm_Low = Nothing leaves the box unticked and its text blank.
        If chkAlarmLow.Checked Then txtAlarmLow.Text = NumberToString(a.Alarm_Low) Else txtAlarmLow.Text = ""
        If chkAlarmHigh.Checked Then txtAlarmHigh.Text = NumberToString(a.Alarm_High) Else txtAlarmHigh.Text = ""
        chkSimulate.Checked = a.SimulateInFuture
        txtDefault.Text = a.Default_Reading.ValueAsString
        ' Index 0 means Metric, and any other units value selects index 1.
        cmbMetricImperial.SelectedIndex = If(a.Default_Reading.Units.UnitsOfMeasurement = UnitsOfMeasurement.Metric, 0, 1)
        cmbUnitType.Text = a.Default_Reading.UnitSystemToString
        txtComment.Text = a.Comment

    End Sub

    ''' <summary>
    ''' Writes the controls back into the sensor. The ID and unit-type text are not written.
    ''' </summary>
    Private Sub UpdateDisplayInSelectedItem(ByRef a As TypeVentsimSensor)

        a.SensorName = txtDescription.Text
        a.Active = chkActivate.Checked
        a.SimulateInFuture = chkSimulate.Checked
        ' An unticked alarm, or one whose limit box holds no number, is saved as Nothing (off).
        a.Alarm_High = If(chkAlarmHigh.Checked AndAlso IsNumeric(txtAlarmHigh.Text), CSng(txtAlarmHigh.Text), New Single?)
        ' Example: a ticked low alarm with "abc" in its box is stored as Nothing.
        a.Alarm_Low = If(chkAlarmLow.Checked AndAlso IsNumeric(txtAlarmLow.Text), CSng(txtAlarmLow.Text), New Single?)
        ' Index 0 maps to Metric, and any other index maps to Imperial.
        a.Default_Reading.UnitsOfMeasurement = If(cmbMetricImperial.SelectedIndex = 0, UnitsOfMeasurement.Metric, UnitsOfMeasurement.Imperial)
        a.Default_Reading.ValueAsString = txtDefault.Text
        a.Comment = txtComment.Text

    End Sub

    ''' <summary>
    ''' The form is hidden after the question unless the close is stopped. Yes saves the edits into
    ''' _SelectedItem, No drops them and Cancel stops the close.
    ''' </summary>
    Private Sub frmSensorEdit_FormClosing(ByVal sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only description edits and equipment-type changes set ChangeMade, so changes to other
        ' controls alone close without a prompt.
        If ChangeMade Then
            Dim result As MsgBoxResult = AskSaveChanges()
            Select Case result
                Case MsgBoxResult.Yes
                    UpdateDisplayInSelectedItem(_SelectedItem)
                Case MsgBoxResult.No
                ' Cancel keeps the form open and leaves the edits in the controls.
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If
        If Not e.Cancel Then Me.Hide()
    End Sub

    Private Function AskSaveChanges() As MsgBoxResult
        Return MsgBox("Do you wish to save?", MsgBoxStyle.YesNoCancel, "Save Changes")
    End Function

    ''' <summary>
    ''' Hides the form without a prompt and without saving.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

    End Sub

    Private Sub btnPrevious_Click(sender As Object, e As EventArgs) Handles btnPrevious.Click

    End Sub

    ''' <summary>
    ''' Public, so callers can read or clear it between items.
    ''' </summary>
    Public ChangeMade As Boolean

    ''' <summary>
    ''' Loading an item assigns txtDescription.Text, which can fire this handler and mark the form
    ''' changed.
    ''' </summary>
    Private Sub txtDescription_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDescription.TextChanged
        ChangeMade = True
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtDescription_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescription.KeyPress
        ValidateEntryField(sender, e)
    End Sub

    Private Sub chkActivate_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub chkActivate_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Only relabels the unit text. It neither converts txtDefault nor sets ChangeMade.
    ''' </summary>
    Private Sub cmbMetricImperial_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMetricImperial.SelectedIndexChanged
        REM updates cmbUnitType with the correct SI unit. when the user toggles between metric and imperial
        cmbUnitType.Text = UnitTypeAsUnitString(If(cmbMetricImperial.SelectedIndex = 0, UnitsOfMeasurement.Metric, UnitsOfMeasurement.Imperial))
    End Sub

    Private Sub cmbEquipType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbEquipType.SelectedIndexChanged
        ChangeMade = True
    End Sub

    ''' <summary>
    ''' The argument is ignored.
    ''' </summary>
    Private Sub ListenToChangeMade(ByVal a As String)
        ChangeMade = True
    End Sub

    Private Sub btnNext_Click_1(sender As Object, e As EventArgs)
        REM next item buttons
    End Sub
    Private Sub btnPrevious_Click_1(sender As Object, e As EventArgs)
        REM previous item button
    End Sub
End Class
