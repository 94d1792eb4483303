' A grid editor for one layer family, either main, height or surface, chosen by
' layerTypeDescriptor. UpdateDisplay creates one row per layer, and UpdateInfo copies each layer's
' colour into column 1 and its on-state into column 2. Cell clicks write back: column 1 opens a
' colour dialog and column 2 toggles the layer. Both then repaint through mEcs and rerun ecsMain.
' layerTypeDescriptor must be set before the form loads, because Load builds the rows from it.
Partial Public Class frmLayerColor
    ''' <summary>
    ''' Compared with typ_Main, typ_Height and typ_Surface; any other value reads surfaceLayers in
    ''' the row lookups.
    ''' </summary>
    Public layerTypeDescriptor As Integer
    Private multiSelect As Boolean

    Public Sub UpdateInfo()

        Dim selectedLayer As Integer

        Dim i As Integer
        Dim cellColor As DataGridViewCell
        Dim cellOn As DataGridViewCheckBoxCell
        Dim tLayer As Layer

        'get users selected layer
        If multiSelect = True Then
            ' With multiSelect set, the grid is disabled, but its cells are still refreshed.
            DataGridLayer.Enabled = False
        End If

        ' Row i is filled from layer i, so the row count must not exceed the layer count that
        ' UpdateDisplay used.
        For i = 0 To DataGridLayer.RowCount - 1

            If layerTypeDescriptor = typ_Main Then
                tLayer = mainLayers(i)

            ElseIf layerTypeDescriptor = typ_Height Then
                tLayer = heightLayers(i)

            Else

                tLayer = surfaceLayers(i)

            End If

            selectedLayer = i


            'get the user selection
            'and provide the default colour

            cellColor = Me.DataGridLayer.Item(1, i)
            cellOn = Me.DataGridLayer.Item(2, i)
            ' While the Tag holds "UpdatingInfo", CellContentClick exits, so these programmatic
            ' writes are not handled as user edits.
            Me.DataGridLayer.Tag = "UpdatingInfo"
            cellColor.Style.BackColor = tLayer.layerColor
            cellOn.Value = tLayer.layerOn()
            Me.DataGridLayer.Tag = ""
        Next


    End Sub

    Private Sub frmLayerColor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        UpdateDisplay()

    End Sub


    Private Sub DataGridLayer_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridLayer.CellContentClick

        Dim tLayer As Layer

        Dim i As Integer
        Dim cellColor As DataGridViewCell
        Dim cellOn As DataGridViewCheckBoxCell

        ' This ignores clicks raised while UpdateInfo is filling the cells.
        If Me.DataGridLayer.Tag = "UpdatingInfo" Then Exit Sub

        '==========================================
        'get users selected layer
        curLayer = e.RowIndex

        ' The shared curLayer now holds the clicked row and indexes the chosen collection; for
        ' example, row 3 of the height grid edits heightLayers(3).
        If layerTypeDescriptor = typ_Main Then
            tLayer = mainLayers(curLayer)

        ElseIf layerTypeDescriptor = typ_Height Then
            tLayer = heightLayers(curLayer)

        Else
            tLayer = surfaceLayers(curLayer)

        End If

        'get the user selection
        'and provide the default colour

        cellColor = Me.DataGridLayer.Item(e.ColumnIndex, curLayer)
        cellOn = Me.DataGridLayer.Item(2, curLayer)

        ' Only column 1 (colour) and column 2 (on/off) react; clicks in other columns change
        ' nothing.
        If e.ColumnIndex = 1 Then
            ColorDialog1.Color = tLayer.layerColor

            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' A layer that is switched off is flagged isNeedRepaint before it takes the new
                ' colour.
                If tLayer.layerOn = False Then
                    tLayer.isNeedRepaint = True
                End If
                cellColor.Style.BackColor = ColorDialog1.Color()
                tLayer.layerColor = ColorDialog1.Color
                ' After the cell and the layer agree, the display is repainted, the graph
                ' refreshed and ecsMain rerun.
                mEcs.repaintLayer(display)
                mEcs.clickGraph()
                ecsMain()
            End If
            '_____________________________________________________________________
        ElseIf e.ColumnIndex = 2 Then
            tLayer.toggleLayer()
            ' The cell shows the state after the toggle rather than the checkbox's own value.
            cellOn.Value = tLayer.layerOn
            mEcs.repaintLayer(display)


            tLayer.changeLayer(Not (layerOn))

            mEcs.clickGraph()
            ecsMain()
            'let person see changes in other layers move

            '________________________________________________________________________________________
        End If


    End Sub


    Private Sub DataGridLayer_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridLayer.CellMouseClick

        ' Every mouse click on a cell re-reads all rows from the layer objects.
        UpdateInfo()

    End Sub

    Public Sub UpdateDisplay()
        ' One row per layer, as UpdateInfo reads row i from layer i. For an unknown descriptor the
        ' rows and caption are left as they were.
        Select Case layerTypeDescriptor
            Case typ_Main
                DataGridLayer.Rows.Clear()
                DataGridLayer.Rows.Add(mainLayers.Count)
                Text = "Main Layers"
            Case typ_Height
                DataGridLayer.Rows.Clear()
                DataGridLayer.Rows.Add(heightLayers.Count)

                Me.Text = "Height Layers"
            Case typ_Surface
                DataGridLayer.Rows.Clear()
                DataGridLayer.Rows.Add(surfaceLayers.Count)

                Me.Text = "Surface Layers"
        End Select
    End Sub

    Private Sub ShowAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllToolStripMenuItem.Click

        toggleHighlight()
        toggle_allLayersOn()
        ' UpdateInfo runs after the repaint so the checkboxes match the layers' new on-states.
        mEcs.repaintLayer(display)

        UpdateInfo()

    End Sub

End Class
