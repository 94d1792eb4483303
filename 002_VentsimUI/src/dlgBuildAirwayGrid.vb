Imports QualaTro

''' <summary>
''' Dialog that collects pillar, spacing and layer settings and shows the resulting total airway
''' width before a grid is built.
''' </summary>
Public Class dlgBuildAirwayGrid
    'properties
    Private _orientation As Single
    Private _stageBits As Long

    'dynamically populated
    Private _definitions As List(Of Integer)

    ''' <summary>
    ''' The orientation is kept so that Load can preset the orientation box with it.
    ''' </summary>
    Public Sub New(ByVal startingPoint As PointThreeD, ByVal orientation As Single, ByVal stageBits As Long)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _orientation = orientation
        _stageBits = stageBits
    End Sub
    Private Sub dlg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'have 2 phases - one on load, and second on text changed event
        'otherwise things get complicated when you are recording the state of each combo.

        cmbPillarDefinition.Items.Clear()

        'find the shaped and custom pillars defined in the mine coal.
        SeamCombobox.SetupCombo(frmMain.AirwayBodies, cmbPillarDefinition, _definitions)
        UpdateLabels()  'once allocated, ensure the labels are correct

        SetNumericBox(nmPillarWidth, TypeUnits.Length, 1, 50, 1, 2)
        SetNumericBox(nmLength, TypeUnits.Length, 1, 10, 1, 2)
        SetNumericBox(nmOrientation, TypeUnits.NoUnits, 0, 360, 0, 3)

        nmLength.Increment = 0.1
        nmAirwayWidth.Increment = 0.1
        nmAirwayHeight.Increment = 0.1
        nmPillarLength.Increment = 0.1


        SetNumericBox(nmWidthLeft, TypeUnits.Length, 0, 1000, 0, 2)
        SetNumericBox(nmWidthRight, TypeUnits.Length, 0, 1000, 0, 2)

        ' Set after the 0 to 360 range above, since a NumericUpDown throws on a value outside its
        ' range.
        nmOrientation.Value = _orientation

    End Sub


    Private Sub SetNumericBox(ByVal nmBox As NumericUpDown,
                              ByVal type As TypeUnits,
                              ByVal min As Single,
                              ByVal max As Single,
                              ByVal start As Single,
                              ByVal decimalPlaces As Single)

        nmBox.DecimalPlaces = decimalPlaces
        nmBox.Minimum = min
        nmBox.Maximum = max
        ' Value is set last, after DecimalPlaces and the range, so the start value is checked
        ' against the new limits.
        nmBox.Value = start

    End Sub


    Private Sub UpdateLabels()
        Dim strUnits As String = "m"

        lbuPillarWidth.Text = String.Format("Pillar Width {0}", strUnits)
        lbuLength.Text = String.Format("Pillar Length {0}", strUnits)
        lbuWidthLeft.Text = String.Format("Width To 1st {0}", strUnits)
        lbuWidthRight.Text = String.Format("Width From {0}", strUnits)
    End Sub


    Private Sub cmbPillarDefinition_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPillarDefinition.SelectedIndexChanged

        ' The combo position is looked up in _definitions to get the AirwayBodies index, so a
        ' position of -1 has no entry.
        Dim Index As Integer = _definitions(cmbPillarDefinition.SelectedIndex)

        With frmMain.AirwayBodies(Index)
            nmAirwayWidth.Value = .AirwayWidth
            nmAirwayHeight.Value = .AirwayHeight
            ' Each assignment raises ValueChanged, which runs UpdateWidth before this handler
            ' works out the total itself.
            nmWidthLeft.Value = .PillarToPillar
            nmWidthRight.Value = .PillarToPillar
        End With

        'calculate the airways width from the seam pillars distance to the string and back.
        Dim totalWidth As Single = 2 * nmWidthLeft.Value
        ' With Width To 1st 2 and 3 layers the total is 2 * 2 * 3 = 12, shown as "12.00"; one
        ' layer gives 4.00.
        Dim pillarSpaces As Integer = nmLayers.Value
        If (pillarSpaces > 1) Then
            totalWidth *= pillarSpaces
        End If
        If (totalWidth >= 0) Then
            txtTotalWidth.Text = totalWidth.ToString("N2")
        Else
            txtTotalWidth.Text = "0"
        End If

        UpdateWidth()
    End Sub

    ''' <summary>
    ''' A change to any of the five grid values refreshes the total width.
    ''' </summary>
    Private Sub CheckBuildEnablement(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nmWidthLeft.ValueChanged, nmWidthRight.ValueChanged, nmPillarWidth.ValueChanged, nmLength.ValueChanged, nmLayers.ValueChanged

        UpdateWidth()

    End Sub

    Private Sub UpdateWidth()

        ' No total is shown until a pillar definition is chosen.
        If (cmbPillarDefinition.SelectedIndex >= 0) Then

            'calculate the airways width from the seam pillars distance to the string and back.
            Dim totalWidth As Single = 2 * nmWidthLeft.Value
            Dim pillarSpaces As Integer = nmLayers.Value
            If (pillarSpaces > 1) Then
                totalWidth *= pillarSpaces
            End If
            If (totalWidth >= 0) Then
                txtTotalWidth.Text = totalWidth.ToString("N2")
            Else
                txtTotalWidth.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' returns the value to offset the coal by, defaults to zero
    ''' </summary>
    Private Function AdjustOrigin(ByVal orientation As Integer, ByVal offsetX As Integer, ByVal offsetY As Integer, ByVal offsetZ As Integer) As Integer

        Return 0

    End Function


    Private Sub btnBuild_Click(sender As System.Object, e As System.EventArgs) Handles btnBuild.Click

    End Sub

    Private Sub chkSwitchUpDown_CheckedChanged(sender As System.Object, e As System.EventArgs)

        frmMain.InputBoxRegion.Message = "The orientation has increased by 90 degrees - the width of the pillar should be the same value a height above."
    End Sub

    Private Sub chkAddAnother_CheckedChanged(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub SelectPillarMouseDownUP(sender As System.Object, e As System.EventArgs) Handles cmbPillarDefinition.Click
        'if the defintion menu is clicked reset the focus
        cmbPillarDefinition.Select()
    End Sub

End Class
