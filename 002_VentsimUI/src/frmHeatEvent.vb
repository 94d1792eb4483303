' Partial Windows Forms dialog for setting up a timed event. Buttons switch which group boxes are
' shown: fire and gas, heat, resistance, fixed flow or fans. Value and selection handlers then
' enable, hide, recolour or refill dependent controls. The burn combo handlers combine a fuel
' share with a second combo value to fill the burn part and burn end numerics. momentumCheck
' starts False and is set True only at the end of Load, so the shared ValueChanged handler
' recolours numerics only after the form has finished loading.
Imports VentsimObjects

Partial Public Class frmHeatEvent
    ''' <summary>
    ''' Assigned only in the constructor from its optional argument, so it is 0 when the form is
    ''' created with no argument.
    ''' </summary>
    Protected ReadOnly eventNumber As Integer

    ''' <summary>
    ''' Gate for nmStartTime_ValueChanged. Value changes raised while the designer sets initial
    ''' values, or before Load finishes, leave the numeric colours as they are.
    ''' </summary>
    Private momentumCheck As Boolean = False
    Public Sub New(Optional ByVal numberOfEvents As Integer = 0)

        ' A ReadOnly field can only be assigned inside a constructor, which is why it is set here
        ' rather than in Load.
        eventNumber = numberOfEvents
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub UpdateControls1()

    End Sub

    Private Sub UpdateControls2()

    End Sub

    Private Sub frmHeatEvent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load hides BaseSettings.cWork, applies fonts to this form and attaches handlers, then
        ' turns on momentumCheck as its last step.
        BaseSettings.cWork.Visible = False
        BaseSettings.SetFonts(Me)
        Me.AddHandlers()
        Me.momentumCheck = True

    End Sub

    ''' <summary>
    ''' When val is True the start temperature inputs are hidden and chkTempStart is unchecked. When
    ''' val is False they are shown together with the finish temperature controls. The finish
    ''' controls are not hidden when val is True; they keep whatever visibility they had.
    ''' </summary>
    Private Sub SetFuelConstrained(ByVal val As Boolean)
        nmWBStart.Visible = Not val
        Label3.Visible = Not val
        nmDBStart.Visible = Not val
        Label4.Visible = Not val

        If val = False Then
            chkTempEnd.Visible = True
            Label5.Visible = True
            nmDBFinish.Visible = True
            nmWBFinish.Visible = True
        End If

        ' Equals compares the two NumericUpDown controls themselves, not their values. Two
        ' distinct controls never compare equal, so this visibility follows Not val.
        chkTempStart.Visible = Not val And Not Me.nmBurnEnd.Equals(nmBurnStart)

        Me.chkTempStart.Checked = Not val

    End Sub

    ''' <summary>
    ''' Each burn value comes from the selected item's Value when there is a selected item with a
    ''' non-Nothing Value; otherwise it comes from the combo text. Late binding converts the text,
    ''' so non-numeric text throws InvalidCastException. Example: a fuel share of 0.2 plus res2 of
    ''' 0.3 gives 50 for nmBurnPart2. With nmBurnPart3 at 10, (50 + 10) * 100 gives 6000 for
    ''' nmBurnEnd.
    ''' </summary>
    Private Sub cmbBurnList1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBurnList1.SelectedIndexChanged
        Dim res1 As Double = 0
        Dim res2 As Double = 0
        If cmbBurnList1.SelectedItem Is Nothing Then
            res1 = cmbBurnList1.Text
        Else
            ' value and Value name the same late-bound member, because Visual Basic is
            ' case-insensitive.
            If cmbBurnList1.SelectedItem.value Is Nothing Then
                res1 = cmbBurnList1.Text
            Else
                res1 = cmbBurnList1.SelectedItem.Value
            End If
        End If

        If cmbBurnList2.SelectedItem Is Nothing Then
            res2 = cmbBurnList2.Text
        Else
            If cmbBurnList2.SelectedItem.value Is Nothing Then
                res2 = cmbBurnList2.Text
            Else
                res2 = cmbBurnList2.SelectedItem.Value
            End If
        End If

        Dim ret As String
        Dim CH4 As Double
        Dim list1 As Double

        'Get CH4 out
        list1 = fobj.getFuelShare(res1, eGasComponents.CH4)

        ' ret is a String, so the product is stored as text and CInt parses it back. Assigning a
        ' NumericUpDown value outside its Minimum and Maximum throws ArgumentOutOfRangeException.
        ret = (list1 + res2) * 100
        Me.nmBurnPart2.Value = CInt(ret)

        ret = (CDbl(ret) + CDbl(Me.nmBurnPart3.Value)) * 100
        Me.nmBurnEnd.Value = CInt(ret)

    End Sub

    ''' <summary>
    ''' Same computation as the cmbBurnList1 handler, so changing either of the first two lists
    ''' recomputes nmBurnPart2 and nmBurnEnd from both selections.
    ''' </summary>
    Private Sub cmbBurnList2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBurnList2.SelectedIndexChanged
        Dim res1 As Double = 0
        Dim res2 As Double = 0
        If cmbBurnList1.SelectedItem Is Nothing Then
            res1 = cmbBurnList1.Text
        Else
            If cmbBurnList1.SelectedItem.value Is Nothing Then
                res1 = cmbBurnList1.Text
            Else
                res1 = cmbBurnList1.SelectedItem.Value
            End If
        End If

        If cmbBurnList2.SelectedItem Is Nothing Then
            res2 = cmbBurnList2.Text
        Else
            If cmbBurnList2.SelectedItem.value Is Nothing Then
                res2 = cmbBurnList2.Text
            Else
                res2 = cmbBurnList2.SelectedItem.Value
            End If
        End If

        Dim ret As String
        Dim CH4 As Double
        Dim list1 As Double

        'Get CH4 out
        list1 = fobj.getFuelShare(res1, eGasComponents.CH4)

        ret = (list1 + res2) * 100
        Me.nmBurnPart2.Value = CInt(ret)

        ret = (CDbl(ret) + CDbl(Me.nmBurnPart3.Value)) * 100
        Me.nmBurnEnd.Value = CInt(ret)
    End Sub

    ''' <summary>
    ''' Reads only lists 1 and 2, like the other burn handlers. It adds 0 instead of nmBurnPart3
    ''' before scaling, so a part-2 value of 50 gives 5000 for nmBurnEnd.
    ''' </summary>
    Private Sub cmbBurnList3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBurnList3.SelectedIndexChanged
        Dim res1 As Double = 0
        Dim res2 As Double = 0
        If cmbBurnList1.SelectedItem Is Nothing Then
            res1 = cmbBurnList1.Text
        Else
            If cmbBurnList1.SelectedItem.value Is Nothing Then
                res1 = cmbBurnList1.Text
            Else
                res1 = cmbBurnList1.SelectedItem.Value
            End If
        End If

        If cmbBurnList2.SelectedItem Is Nothing Then
            res2 = cmbBurnList2.Text
        Else
            If cmbBurnList2.SelectedItem.value Is Nothing Then
                res2 = cmbBurnList2.Text
            Else
                res2 = cmbBurnList2.SelectedItem.Value
            End If
        End If

        Dim ret As String
        Dim CH4 As Double
        Dim list1 As Double

        'Get CH4 out
        list1 = fobj.getFuelShare(res1, eGasComponents.CH4)

        ret = (list1 + res2) * 100
        Me.nmBurnPart2.Value = CInt(ret)

        ret = (CDbl(ret) + 0) * 100
        Me.nmBurnEnd.Value = CInt(ret)
    End Sub


    ''' <summary>
    ''' Starts from nmPower and adds nmEndTime once for each visible combo. With both combos
    ''' visible, nmEndTime is added twice. The late-bound SelectedItem.Key throws
    ''' NullReferenceException if the visible combo has no selection.
    ''' </summary>
    Private Sub workOutBreakdownOfEnthalpy()

        Dim enthalpy As Double = Me.nmPower.Value

        Dim input As Integer

        ' Control.Visible returns False while any parent container is hidden, so this tests
        ' effective visibility and not just the control's own flag.
        If CBool(Me.cmbResistance.Visible) = True Then
            input = cmbResistance.SelectedItem.Key
            enthalpy += CDbl(nmEndTime.Value)
        End If

        If CBool(Me.cmbHeatPreset.Visible) = True Then
            input = Me.cmbHeatPreset.SelectedItem.Key
            enthalpy += CDbl(nmEndTime.Value)
        End If

        ' Conversion happens only when metricUnits is False; metric values are kept as entered.
        If Old_UnitsConversion.metricUnits = False Then 'convert power to kelvin
            enthalpy = UnitConversion.PowerToKelvin(enthalpy)
        End If

    End Sub

    ''' <summary>
    ''' Hides every event group and the resistance combo, and restores the kW labels that
    ''' btnResistance_Click hides.
    ''' </summary>
    Private Sub removeAllPanels()

        grpFire.Visible = False
        grpResistance.Visible = False
        cmbResistance.Visible = False
        grpHeat.Visible = False
        GrpGas.Visible = False
        grpFans.Visible = False
        grpFixed.Visible = False
        GroupBox2.Visible = False

        lblkWEnd.Visible = True
        lblkWStart.Visible = True
        Label14.Visible = True

    End Sub

    ''' <summary>
    ''' Items must be DictionaryEntry values, otherwise CType throws InvalidCastException. On a
    ''' match the combo is selected and the match's index is returned. With no match the loop leaves
    ''' tn at Count, so 3 items returns 3 and SelectedIndex is unchanged. An empty list returns 0.
    ''' </summary>
    Private Function setCMBSelectedObjIndex(ByVal cmb As ComboBox, ByVal ind As Integer) As Integer
        Dim tn As Integer
        If cmb.Items.Count > 0 Then
            For tn = 0 To cmb.Items.Count - 1
                If CType(cmb.Items.Item(tn), DictionaryEntry).Key = ind Then
                    cmb.SelectedIndex = tn
                    Exit For
                End If
            Next
        End If
        Return tn
    End Function

    ''' <summary>
    ''' Same search as setCMBSelectedObjIndex. The result depends only on cmb and ind; objID does
    ''' not affect the match.
    ''' </summary>
    Private Function setCMBSelectedKeyIndex(ByVal cmb As ComboBox, ByVal ind As Integer, ByVal objID As Guid) As Integer
        Dim tn As Integer
        If cmb.Items.Count > 0 Then
            For tn = 0 To cmb.Items.Count - 1
                If CType(cmb.Items.Item(tn), DictionaryEntry).Key = ind Then
                    cmb.SelectedIndex = tn
                    Exit For
                End If
            Next
        End If
        Return tn
    End Function

    Private Sub removeFans(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub removeFixedFlow(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveGas(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveHeatClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveResistanceClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub btnRemoveFuelClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveFuel2Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveFuel3Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveOrificeAreaClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveRegulatorOpeningClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UpdateControls3()

    End Sub

    Private Sub UpdateControls4()

    End Sub

    ''' <summary>
    ''' Returns 0 whatever the combo and range arguments are.
    ''' </summary>
    Private Function GetComboValue(ByVal cmb As ComboBox, ByVal startValue As Decimal, ByVal endValue As Decimal) As Single
        Return 0
    End Function

    Private Sub btnRemoveBatteryStartClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveBatteryPart2Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRemoveBatteryPart3Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub removeGasInj(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub removeRegulatorTargetFlow(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UpdateControls5()

    End Sub

    ''' <summary>
    ''' The case is chosen by comparing the combo position with eFlowConstantType members, so the
    ''' item order added in SetMassFlowCombo must match those members' values. SelectedIndex -1
    ''' matches neither case and leaves limits and colours unchanged.
    ''' </summary>
    Private Sub cmbMassVolumeFlowListSelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMassVolumeFlow.SelectedIndexChanged
        Select Case cmbMassVolumeFlow.SelectedIndex
            ' Mass flow greys out the pressure inputs and labels them as going to atmosphere. Only
            ' the start pressure maximum is raised here.
            Case eFlowConstantType.mass_flow_constant
                nmFixFlowEnd.Maximum = UserUnit.maxMassFlowConst
                nmFixFlowStart.Maximum = UserUnit.maxMassFlowConst
                lblFixedFlow.Text = UserUnit.MassFlowUnit
                nmFixedPresStart.Maximum = Decimal.MaxValue
                lblFixedPressure.Text = "To Atmosphere"
                lblFixedPressure.ForeColor = SystemColors.GrayText
                lblUnitPressure.ForeColor = SystemColors.GrayText
                nmFixedPresEnd.BackColor = SystemColors.Control
                nmFixedPresEnd.ForeColor = SystemColors.GrayText
                nmFixedPresStart.BackColor = SystemColors.Control
                nmFixedPresStart.ForeColor = SystemColors.GrayText
            ' Volume flow limits both pressure inputs to UserUnit.maxPressure and restores normal
            ' black-on-white colours.
            Case eFlowConstantType.volume_flow_constant
                nmFixFlowEnd.Maximum = UserUnit.maxFPconst
                nmFixFlowStart.Maximum = UserUnit.maxFPconst
                lblFixedFlow.Text = UserUnit.VolumeFlowUnit & "^2"
                nmFixedPresStart.Maximum = UserUnit.maxPressure
                nmFixedPresEnd.Maximum = UserUnit.maxPressure
                lblFixedPressure.Text = "Pressure"
                lblFixedPressure.ForeColor = Color.Black
                lblUnitPressure.ForeColor = Color.Black
                nmFixedPresEnd.BackColor = Color.White
                nmFixedPresEnd.ForeColor = Color.Black
                nmFixedPresStart.BackColor = Color.White
                nmFixedPresStart.ForeColor = Color.Black
        End Select

    End Sub

    ''' <summary>
    ''' nmPower.ValueChanged is also handled by nmStartTime_ValueChanged, so both handlers run on
    ''' each power change.
    ''' </summary>
    Private Sub nmPowerValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nmPower.ValueChanged
        ' The Equals test always differs for two distinct controls. While btnResistance is visible
        ' it is therefore enabled only at zero power; when hidden it is simply enabled.
        If Not Me.nmEndTime.Equals(nmStartTime) And Me.btnResistance.Visible = True Then
            Me.btnResistance.Enabled = nmPower.Value = 0
        Else
            Me.btnResistance.Enabled = True
        End If
        ' nmEndTime stays enabled only for non-zero power when the fuel-constrained box is clear.
        ' chkFuelConstrained_CheckedChanged also sets this control.
        If Me.btnHeat.Visible = True Then nmEndTime.Enabled = (nmPower.Value <> 0 And chkFuelConstrained.Checked = False)
        If Me.btnGas.Visible = True Then
            ' At zero power the label shows and chkGasLinear is hidden. At any other power the
            ' label hides, so the second term is True and chkGasLinear shows.
            gasLinearLabel.Visible = nmPower.Value = 0
            chkGasLinear.Visible = nmPower.Value <> 0 And gasLinearLabel.Visible = False
        End If

    End Sub

    Private Sub ControlChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlChanged2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlChanged3(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlChanged4(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UpdateControls6()

    End Sub

    Private Sub UpdateControls7()

    End Sub

    Private Sub UpdateControls8()

    End Sub

    Private Sub UpdateControls9()

    End Sub

    Private Sub UpdateControls10()

    End Sub

    ''' <summary>
    ''' Update single event viewer if Start date & time is changed in single event mode
    ''' </summary>
    Protected Sub TextBoxTimes_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Handles all textbox events to check for changes to graph
    ''' </summary>
    Protected Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Sums power the same way as workOutBreakdownOfEnthalpy but without converting to kelvin for
    ''' non-metric units.
    ''' </summary>
    Private Sub workoutDataPower()
        Dim enthalpy As Double = Me.nmPower.Value
        Dim input As Integer

        If CBool(Me.cmbResistance.Visible) = True Then
            input = cmbResistance.SelectedItem.Key
            enthalpy += CDbl(nmEndTime.Value)
        End If

        If CBool(Me.cmbHeatPreset.Visible) = True Then
            input = Me.cmbHeatPreset.SelectedItem.Key
            enthalpy += CDbl(nmEndTime.Value)
        End If


    End Sub


    Private Sub chkExplosion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Shared by every numeric input on the form. It does nothing until Load has set momentumCheck.
    ''' </summary>
    Protected Sub nmStartTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nmStartTime.ValueChanged, nmEndTime.ValueChanged, nmPower.ValueChanged,
                                                                                                nmBurnStart.ValueChanged, nmBurnEnd.ValueChanged,
                                                                                                nmDBStart.ValueChanged, nmWBStart.ValueChanged,
                                                                                                nmGasStart.ValueChanged, nmGasEnd.ValueChanged,
                                                                                                nmDBFinish.ValueChanged, nmWBFinish.ValueChanged,
                                                                                                nmFixFlowStart.ValueChanged, nmFixFlowEnd.ValueChanged,
                                                                                                nmFixedPresStart.ValueChanged, nmFixedPresEnd.ValueChanged,
                                                                                                nmBurnPart1.ValueChanged, nmBurnPart2.ValueChanged, nmBurnPart3.ValueChanged,
                                                                                                nmExplosive.ValueChanged, nmFanSpeed.ValueChanged

        If momentumCheck = True Then

            ' Resets an edited numeric to the normal control text colour; senders of any other
            ' type are ignored.
            If TypeOf sender Is NumericUpDown Then CType(sender, NumericUpDown).ForeColor = SystemColors.ControlText

        End If

    End Sub

    Protected Sub AddHandlers()

    End Sub

    Protected Sub RemoveHandlers()

    End Sub

    ''' <summary>
    ''' The items are cleared before the text, so no stale selection remains when the text is
    ''' blanked.
    ''' </summary>
    Private Sub UpdateComboListIndex(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.cmbHeatPreset.Items.Clear()
        Me.cmbHeatPreset.Text = ""
    End Sub

    Private Sub UpdateComboListIndex2(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.cmbResistance.Items.Clear()

        Me.cmbResistance.Text = ""
    End Sub


    ''' <summary>
    ''' Leaves the two flow options in the list with nothing selected and blank text. The
    ''' mass/volume handler's Select therefore matches no case until a choice is made.
    ''' </summary>
    Protected Sub SetMassFlowCombo()

        Me.cmbMassVolumeFlow.Items.Clear()
        Me.cmbMassVolumeFlow.SelectedIndex = -1
        Me.cmbMassVolumeFlow.Items.Add("Mass flow constant")
        Me.cmbMassVolumeFlow.Items.Add("Volume flow constant")

        Me.cmbMassVolumeFlow.Text = ""

    End Sub

    ''' <summary>
    ''' Shows only the fixed-flow group among the event groups and resets the flow-type combo. It
    ''' also re-enables nmEndTime, which the fuel-constrained and power handlers may have disabled.
    ''' </summary>
    Private Sub btnFixed_Click(sender As Object, e As EventArgs)
        Me.grpFixed.Visible = True
        Me.grpResistance.Visible = False
        Me.grpFans.Visible = False
        Me.grpHeat.Visible = False

        Me.GrpGas.Visible = False
        Me.grpFire.Visible = False

        SetMassFlowCombo()

        Me.lblEventName.Text = "Event Flow"

        nmEndTime.Enabled = True


        Me.ToolTip1.SetToolTip(picFanOnOff, "Click to change Fan Status")

    End Sub

    ''' <summary>
    ''' Hiding cmbHeatPreset means that only the resistance branch of the power-summing methods
    ''' applies. The kW labels hidden here are shown again by removeAllPanels.
    ''' </summary>
    Private Sub btnResistance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResistance.Click

        Me.grpHeat.Visible = True
        Me.grpResistance.Visible = True
        Me.cmbResistance.Visible = True
        Me.cmbHeatPreset.Visible = False

        Label14.Visible = False
        lblkWEnd.Visible = False
        lblkWStart.Visible = False

    End Sub

    ''' <summary>
    ''' Gas and fire groups are shown together; heat, fans, fixed flow and GroupBox2 are hidden.
    ''' </summary>
    Private Sub btnGas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGas.Click

        Me.GrpGas.Visible = True
        Me.grpFire.Visible = True

        Me.grpHeat.Visible = False
        Me.GroupBox2.Visible = False
        Me.grpFans.Visible = False

        Me.grpFixed.Visible = False

        lblEventName.Text = "Event Gas"

    End Sub


    ''' <summary>
    ''' The heat preset combo is shown, so the heat-preset branch of the power-summing methods
    ''' applies while the heat group is shown.
    ''' </summary>
    Private Sub btnHeat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeat.Click

        Me.GrpGas.Visible = False
        Me.grpFire.Visible = False

        Me.grpHeat.Visible = True
        Me.cmbHeatPreset.Visible = True

        Me.grpFans.Visible = False
        Me.GroupBox2.Visible = False

        Me.btnHeat.Visible = True

        Me.grpFixed.Visible = False

        lblEventName.Text = "Event Heat"

    End Sub

    Private Sub grpFire_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpFire.EnabledChanged, GrpGas.EnabledChanged

    End Sub

    ''' <summary>
    ''' Calls the mass/volume handler directly with Nothing arguments to re-apply limits and colours
    ''' for the current selection. That handler never reads its arguments.
    ''' </summary>
    Private Sub btnFan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.grpFans.Visible = True
        Me.picFanOnOff.Visible = True
        grpFixed.Visible = False
        cmbMassVolumeFlowListSelectedIndexChanged(Nothing, Nothing)


        Me.ToolTip1.SetToolTip(picFanOnOff, "Click to change Fan Status")

    End Sub

    ''' <summary>
    ''' The label visibility follows the text of lblkWStart. chkGasInjection is shown only when
    ''' nmBurnStart is zero.
    ''' </summary>
    Private Sub Gas_ItemListSelectedObjChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGas.SelectedIndexChanged
        Label19.Visible = Me.lblkWStart.Text <> "CO2 / CH4"
        lblUnitKWHPERHOUR.Visible = Me.lblkWStart.Text <> "CO2 / CH4"
        Me.chkGasInjection.Visible = Not nmBurnStart.Value <> 0
    End Sub

    Private Sub ComboBoxSceneNumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Checking the box hides the start temperature inputs through SetFuelConstrained and disables
    ''' nmEndTime. Clearing it shows them and enables nmEndTime again.
    ''' </summary>
    Private Sub chkFuelConstrained_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFuelConstrained.CheckedChanged
        SetFuelConstrained(chkFuelConstrained.Checked)
        nmEndTime.Enabled = Not chkFuelConstrained.Checked
    End Sub

    Private Sub btnFuel_Click(sender As Object, e As EventArgs) Handles btnFuel.Click

    End Sub

    Private Sub btnGasDelete_Click(sender As Object, e As EventArgs) Handles btnGasDelete.Click

    End Sub

    Private Sub chkGasInjection_CheckedChanged(sender As Object, e As EventArgs) Handles chkGasInjection.Click

    End Sub

    Private Sub btnRegulatorTargetFlow_Click(sender As Object, e As EventArgs) Handles btnRegulatorTargetFlow.Click

    End Sub
End Class
