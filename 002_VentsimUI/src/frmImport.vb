''' <summary>
''' A form that sets up a DXF import from the importer it is given. The constructor reads which
''' kinds of model the importer holds, whether they are 3D, and its scale, then hides or presets the
''' matching controls. After that, the event handlers keep the layer, solid, wireframe and
''' centreline checkboxes consistent with one another.
''' </summary>
Public Class frmImport
    Private ReadOnly dxfImporter As DxfFilesImporter

    Private ReadOnly is3D As Boolean
    Public Sub New(dxfFilesImporters As DxfFilesImporter)
        InitializeComponent()

        dxfImporter = dxfFilesImporters
        ' Read once here; below it decides whether the Z offset or the 2D checkbox is shown.
        is3D = dxfImporter.ComponentsIs3D

        'If only centrelines or surface only, filter out the other options.

        If dxfImporter.CntobjLineModels.Any() _
            AndAlso Not dxfImporter.SolidModels.Any() _
            AndAlso Not dxfImporter.SolidOpeningModels.Any() Then

            ' Centrelines exist but there are no solids or solid openings, so the solid and
            ' surface options are hidden.
            Label5.Visible = False
            chkImportSolids.Visible = False
            grpSurfaces.Visible = False
            ChkMergeSolids.Visible = False

        ElseIf dxfImporter.SolidModels.Any() OrElse dxfImporter.SolidOpeningModels.Any() Then
            ' Reached whenever any solid or opening exists, even if centrelines exist too. If the
            ' importer holds neither kind, nothing is hidden.
            chkWireframedOnly.Visible = False
            grpCentreline.Visible = False
        End If


        ChkUseColor.Checked = False
        nmTransparency.Visible = False

        lblScale.Text = "Scale = "
        nmScale.Value = dxfImporter.Scaleom.Factor
        Dim mymetric As Boolean = (dxfImporter.Scaleom.Units = Workspace.ScaleUnits.Metres)

        ' The two radio buttons are set to opposite values, so exactly one unit system starts
        ' selected.
        rbMetric.Checked = mymetric
        rbImperial.Checked = Not mymetric

        Label4.Visible = True
        TxtZOffset.Visible = True

        ' The Z offset is shown by default above and is hidden here only for 2D input, where the
        ' 2D box also starts ticked.
        If is3D Then
            Check2D.Visible = False
            Label4.Visible = True
            TxtZOffset.Visible = True
        Else
            Check2D.Visible = True
            Label4.Visible = False
            TxtZOffset.Visible = False
            Check2D.Checked = True
        End If
    End Sub


    Private Sub rbMetric_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbMetric.CheckedChanged
        Dim nmScaleScalePriorToAnyChanges As Decimal = If(rbMetric.Checked, 100D, 1000D)
        Dim nmScalePriorToAnyChanges As Decimal = If(rbMetric.Checked, 1000D, 100D)

    End Sub
    Private Sub ChkAllLayers_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ChkAllLayers.CheckedChanged

        Dim bs As Boolean = Not ChkAllLayers.Checked

        chkLayers.Enabled = bs

        ' Ticking "all layers" disables the list and clears every tick. Unticking it re-enables
        ' the list and ticks every layer.
        If ChkAllLayers.Checked Then
            For I As Integer = 0 To chkLayers.Items.Count - 1
                chkLayers.SetItemCheckState(I, CheckState.Unchecked)
            Next
        Else
            For I As Integer = 0 To chkLayers.Items.Count - 1
                chkLayers.SetItemCheckState(I, CheckState.Checked)

            Next
        End If


    End Sub
    Private Sub PopulateChkLayers()
        'Chk Layers
        Dim dictLayerNames As Dictionary(Of String, String) = dxfImporter.PrintNames

        If (dictLayerNames Is Nothing) Then
            Exit Sub
        End If
        ' The dictionary's values, not its keys, are the names shown. Nothing is added when the
        ' dictionary is Nothing.
        For Each sNameOfLayer As String In dictLayerNames.Values
            chkLayers.Items.Add(sNameOfLayer)
        Next

    End Sub


    Private Sub SetTransparency(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Holds the colour state last applied by CHkUseColor_Verify.
    ''' </summary>
    Dim myColor As Boolean
    Private Sub CHkUseColor_Verify(Optional ByVal a As Boolean = False)
        nmTransparency.Visible = myColor
        lblScale.Visible = Not myColor
        lblRotate.Visible = Not myColor

        ' The controls flip only when the checkbox differs from myColor. For example, with myColor
        ' False and the box checked, transparency is shown, the scale and rotate labels are
        ' hidden, and myColor becomes True.
        If ChkUseColor.Checked = Not myColor Then

            If myColor Then
                lblScale.Visible = True
                lblRotate.Visible = True
                nmTransparency.Visible = False

                myColor = False
            Else
                nmTransparency.Visible = True
                lblScale.Visible = False
                lblRotate.Visible = False

                myColor = True
            End If

        End If
    End Sub
    Private Sub label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        ' The dialog result is not checked, so cancelling reapplies the dialog's current colour.
        ColorDialog1.ShowDialog()

        Label5.ForeColor = ColorDialog1.Color

    End Sub
    Private Sub chkSwap_checked(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub ChkMergeSolids_CheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ChkMergeSolids.CheckedChanged
        ' Unticking merge changes nothing. Ticking it forces solids on and wireframe-only off.
        If ChkMergeSolids.Checked = True Then
            chkImportSolids.Checked = True
            chkWireframedOnly.Checked = False
        End If
    End Sub

    Private Sub chkWireframedOnly_CheckedChanged(sender As Object, e As EventArgs) Handles chkWireframedOnly.CheckedChanged
        ' Centreline import follows wireframe-only and can only be edited while wireframe-only is
        ' ticked.
        chkImportCentreLines.Checked = chkWireframedOnly.Checked
        chkImportCentreLines.Enabled = chkWireframedOnly.Checked
    End Sub

End Class
