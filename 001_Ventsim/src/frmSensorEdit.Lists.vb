''' <summary>
''' The sensor editor's lists, each filled with its choices and set to the sensor's own, and the
''' entry rules of its fields.
''' </summary>
Partial Class frmSensorEdit

    ''' <summary>The sensor's number is the only choice.</summary>
    Private Sub LoadSensorID(ByVal sensor As TypeVentsimSensor)
        cmbSensorID.Items.Clear()
        cmbSensorID.Items.Add(sensor.ID)
        cmbSensorID.SelectedIndex = 0
    End Sub

    ''' <summary>The sensor types by name, set to the sensor's type where it is one of them.</summary>
    Private Sub LoadSensorType(ByVal sensor As TypeVentsimSensor)
        LoadEnumChoices(cmbSensorType, GetType(SensorTypeList), sensor.SensorType)
    End Sub

    ''' <summary>The airway the sensor reads: its name while it is mapped.</summary>
    Private Sub LoadMappedAirway(ByVal sensor As TypeVentsimSensor)
        cmbMappedAirway.Items.Clear()
        If sensor.Mapped AndAlso Not String.IsNullOrEmpty(sensor.Name) Then
            cmbMappedAirway.Items.Add(sensor.Name)
            cmbMappedAirway.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>The kinds of field hardware, set to the sensor's equipment type.</summary>
    Private Sub LoadEquipType(ByVal sensor As TypeVentsimSensor)
        LoadEnumChoices(cmbEquipType, GetType(VentsimDevices.HardwareType), sensor.EquipmentType)
    End Sub

    Private Shared Sub LoadEnumChoices(ByVal combo As ComboBox, ByVal enumType As Type, ByVal value As Integer)
        combo.Items.Clear()
        Dim names = [Enum].GetNames(enumType)
        combo.Items.AddRange(names)
        combo.SelectedIndex = Array.IndexOf([Enum].GetValues(enumType).Cast(Of Integer)().ToArray(), value)
    End Sub

    ''' <summary>A limit as text in the current culture.</summary>
    Private Shared Function NumberToString(ByVal value As Single) As String
        Return value.ToString(Globalization.CultureInfo.CurrentCulture)
    End Function

    ''' <summary>The symbol of the sensor's default reading in the given unit system.</summary>
    Private Function UnitTypeAsUnitString(ByVal system As UnitsOfMeasurement) As String
        Return SelectedItem.Default_Reading.Units.Symbol(system)
    End Function

    ''' <summary>
    ''' Keeps the comma, which separates the fields of a sensor's saved line, out of a text field.
    ''' </summary>
    Private Shared Sub ValidateEntryField(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If e.KeyChar = ","c Then e.Handled = True
    End Sub

End Class
