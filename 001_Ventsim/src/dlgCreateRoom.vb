' Lets the user build a room outline as a list of 2-D points, edit it point by point, see it drawn
' as a closed polygon, and pick the layers it belongs to. Each edit made in the dialog goes
' through UpdatePointsList, which rebuilds the ListView, repaints RoomBox, shows the
' too-few-points or not-simple warnings, and asks the simulation whether the outline can be merged
' in order to enable AccButton. Selecting a list row copies that point into the X and Y inputs,
' whose change handlers write edits back into RoomPoints. A primary layer choice updates
' PrimaryLayer and reruns only the merge check through IOTypeUpdate.
Imports VentsimGraph

Public Class dlgCreateRoom
    ''' <summary>
    ''' Last layer value read from LayerE2iArray for the primary combo; PrimaryLayer holds the same
    ''' value as a UShort.
    ''' </summary>
    Private offsetZ As Integer
    ''' <summary>
    ''' Outline vertices in order, with the last one joined back to the first. It may be Nothing,
    ''' which the list and merge checks guard against.
    ''' </summary>
    Public RoomPoints As List(Of PointF)
    Public RoomHeight As Single
    Public PrimaryLayer As UShort
    Public SecondaryLayer As UShort
    Public StageBits As Integer

    Private Sub SolidGroup_Paint(sender As Object, e As EventArgs) Handles SolidGroup.Paint

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub PrimaryLayerCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PrimaryLayerCombo.SelectedIndexChanged
        ' The combo index is mapped back through LayerE2iArray, so that array must list layers in
        ' the same order that UpdateIOLayerCombos adds them. CUShort throws OverflowException for
        ' values outside 0 to 65535.
        offsetZ = PanelEastin_Simulation.LayerE2iArray(PrimaryLayerCombo.SelectedIndex)
        PrimaryLayer = CUShort(offsetZ)
        IOTypeUpdate()
    End Sub

    Private Sub PointsList_ColumnWidthChanging(sender As Object, e As ColumnWidthChangingEventArgs) Handles PointsList.ColumnWidthChanging
        ' Cancelling and pinning NewWidth to the current width stops the user from resizing
        ' columns.
        e.Cancel = True
        e.NewWidth = PointsList.Columns(e.ColumnIndex).Width
    End Sub

    Private Sub PointsList_ItemSelectionChanged(sender As Object, e As ListViewItemSelectionChangedEventArgs) Handles PointsList.ItemSelectionChanged
        ' The event fires for deselection as well as selection, so the inputs get the values of
        ' whichever item changed state.
        If (e.Item IsNot Nothing) Then
            Dim SelectedPoint = RoomPoints.Item(e.ItemIndex)
            SelectedXInput.Value = CDec(SelectedPoint.X)
            SelectedYInput.Value = CDec(SelectedPoint.Y)
        End If
    End Sub

    Private Sub AddPointButton_Click(sender As Object, e As EventArgs) Handles AddPointButton.Click
        ' The new point comes from the offset inputs and is appended, so it becomes the last
        ' vertex and closes back to point 0.
        Dim NewPoint As New PointF
        NewPoint.X = OffsetXInput.Value
        NewPoint.Y = OffsetYInput.Value

        RoomPoints.Add(NewPoint)
        UpdatePointsList()
    End Sub

    Private Sub RemovePointButton_Click(sender As Object, e As EventArgs) Handles RemovePointButton.Click
        If (PointsList.SelectedIndices.Count > 0) Then
            ' Only the first selected index is removed, and the list is then rebuilt from
            ' RoomPoints.
            RoomPoints.RemoveAt(PointsList.SelectedIndices(0))
            UpdatePointsList()
        End If
    End Sub

    Private Sub SelectedXInput_ValueChanged(sender As Object, e As EventArgs) Handles SelectedXInput.ValueChanged
        If (PointsList.SelectedIndices.Count > 0) Then
            Dim selectedIndex As Integer = PointsList.SelectedIndices(0)
            Dim SelectedPoint As PointF = RoomPoints(selectedIndex)
            ' Selecting a point writes its values into the inputs; an unchanged value is no edit.
            If SelectedPoint.X = SelectedXInput.Value Then Return
            SelectedPoint.X = SelectedXInput.Value
            ' PointF is a structure, so SelectedPoint is a copy; the changed copy must be written
            ' back here or the edit is lost.
            RoomPoints(selectedIndex) = SelectedPoint
            UpdatePointsList()
            ' The list is rebuilt, so the edited point is selected again for the next edit.
            PointsList.Items(selectedIndex).Selected = True
        End If
    End Sub

    Private Sub SelectedYInput_ValueChanged(sender As Object, e As EventArgs) Handles SelectedYInput.ValueChanged
        If (PointsList.SelectedIndices.Count > 0) Then
            Dim selectedIndex As Integer = PointsList.SelectedIndices(0)
            Dim SelectedPoint As PointF = RoomPoints(selectedIndex)
            ' Selecting a point writes its values into the inputs; an unchanged value is no edit.
            If SelectedPoint.Y = SelectedYInput.Value Then Return
            SelectedPoint.Y = SelectedYInput.Value
            RoomPoints(selectedIndex) = SelectedPoint
            UpdatePointsList()
            ' The list is rebuilt, so the edited point is selected again for the next edit.
            PointsList.Items(selectedIndex).Selected = True
        End If
    End Sub

    Public Function CalculateVolume() As Double
        Return 0
    End Function

    Public Function CalculateArea() As Double
        Return 0
    End Function

    Public Function IsSimplePolygon() As Boolean
        ' Hands the simple-polygon test for the current outline to Room.IsSimplePolygon.
        Return [End].Sim.NET.SimulationObjects.Room.IsSimplePolygon(RoomPoints)
    End Function

    Private Sub RoomBox_Paint(sender As Object, e As PaintEventArgs) Handles RoomBox.Paint
        Dim g As Graphics = e.Graphics
        g.Clear(Color.White)
        Dim xRelMin As Single
        Dim xRelMax As Single
        Dim yRelMin As Single
        Dim yRelMax As Single

        Dim width As Integer
        Dim height As Integer
        Dim keyWidth As Integer
        Dim keyHeight As Integer
        ' With a point selected, the drawing bounds come from just that point, shifted by the
        ' offset inputs, and the box location, not from the whole outline. The results are
        ' returned through the variables above.
        If (PointsList.SelectedIndices.Count > 0) Then
            Dim KeyPoints As New List(Of PointF)
            KeyPoints.Add(New PointF(OffsetXInput.Value + RoomPoints.Item(PointsList.SelectedIndices(0)).X,
                                     OffsetYInput.Value + RoomPoints.Item(PointsList.SelectedIndices(0)).Y))
            KeyPoints.Add(New PointF(RoomBox.Location.X, RoomBox.Location.Y))
            GetRelativePoints(RoomBox, KeyPoints, xRelMin, xRelMax, yRelMin, yRelMax, width, height, keyWidth, keyHeight)
        Else
            GetRelativePoints(RoomBox, RoomPoints, xRelMin, xRelMax, yRelMin, yRelMax, width, height, keyWidth, keyHeight)
        End If

        If (RoomPoints IsNot Nothing) Then
            Using labelFont As New Font("Garamond", 14, FontStyle.Bold)
            ' Each vertex draws the edge to the next vertex and its own index label, and the last
            ' one wraps to point 0. With 3 points the edges are 0-1, 1-2 and 2-0.
            For index As Integer = 0 To RoomPoints.Count - 1 Step 1
                Dim fromPoint As Point
                Dim toPoint As Point
                ' Vertices are shifted by the offset inputs before conversion, and the pixel
                ' results are shifted by RoomBox.Location when drawn.
                ConvertRelativeXYToPixel(xRelMin, xRelMax, yRelMin, yRelMax, width, height,
                        OffsetXInput.Value + RoomPoints.Item(index).X, OffsetYInput.Value + RoomPoints.Item(index).Y, fromPoint)
                If (index = RoomPoints.Count - 1) Then
                    ConvertRelativeXYToPixel(xRelMin, xRelMax, yRelMin, yRelMax, width, height,
                        OffsetXInput.Value + RoomPoints.Item(0).X, OffsetYInput.Value + RoomPoints.Item(0).Y, toPoint)
                Else
                    ConvertRelativeXYToPixel(xRelMin, xRelMax, yRelMin, yRelMax, width, height,
                        OffsetXInput.Value + RoomPoints.Item(index + 1).X, OffsetYInput.Value + RoomPoints.Item(index + 1).Y, toPoint)
                End If

                g.DrawLine(Pens.Blue, New Point(RoomBox.Location.X + fromPoint.X, RoomBox.Location.Y + fromPoint.Y),
                           New Point(RoomBox.Location.X + toPoint.X, RoomBox.Location.Y + toPoint.Y))

                g.DrawString(index.ToString, labelFont, Brushes.Blue,
                             New Point(RoomBox.Location.X + fromPoint.X, RoomBox.Location.Y + fromPoint.Y))
            Next
            End Using
        End If

        If (PointsList.SelectedIndices.Count > 0) Then
            ' The key is drawn only while a point is selected, which is the same case that chose
            ' the bounds above.
            DrawKey(g, xRelMin, xRelMax, yRelMin, yRelMax, width, height, RoomBox.Location.X, RoomBox.Location.Y)
        End If
    End Sub

    Private Sub dlgCreateRoom_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only user-initiated or unspecified closes dispose the drawing box. Setting the
        ' WithEvents field to Nothing also detaches RoomBox_Paint, and UpdatePointsList must not
        ' run afterwards because it invalidates RoomBox.
        If (e.CloseReason = CloseReason.UserClosing OrElse e.CloseReason = CloseReason.None) Then
            RoomBox.Dispose()
            RoomBox = Nothing

            ' DoEvents processes queued window messages before the close continues.
            Application.DoEvents()
        End If
    End Sub

    Private Sub UpdatePointsList()
        ' Remembers the first visible row so the rebuilt list keeps its scroll position; a value
        ' of 0 needs no restore.
        Dim scroll As Integer = 0
        If (PointsList.TopItem IsNot Nothing) Then
            scroll = PointsList.TopItem.Index
        End If
        PointsList.Items.Clear()
        If (RoomPoints IsNot Nothing) Then
            For Each point In RoomPoints
                Dim item As New ListViewItem(point.X)
                item.SubItems.Add(point.Y)
                PointsList.Items.Add(item)
            Next
        End If
        ' The saved row is checked against the new count, because removing points can leave it
        ' past the end.
        If (scroll > 0 AndAlso scroll < PointsList.Items.Count) Then
            PointsList.TopItem = PointsList.Items(scroll)
        End If

        ' The guard skips a selection index that no longer maps to a point.
        If (RoomPoints IsNot Nothing AndAlso PointsList.SelectedIndices.Count > 0 AndAlso PointsList.SelectedIndices(0) < RoomPoints.Count) Then
            Dim SelectedPoint = RoomPoints.Item(PointsList.SelectedIndices(0))
            SelectedXInput.Value = CDec(SelectedPoint.X)
            SelectedYInput.Value = CDec(SelectedPoint.Y)
        End If

        RoomBox.Invalidate()

        ' Controls are reset, then re-enabled from the point count. With 2 points the not-enough
        ' warning shows and Remove stays enabled; with 3 or more, a warning shows only when the
        ' outline is not simple.
        RemovePointButton.Enabled = False
        SelectedPointGroup.Enabled = False
        NotSimpleWarning.Visible = False
        NotEnoughPointsWarning.Visible = False
        If (RoomPoints IsNot Nothing) Then
            If (RoomPoints.Count >= 3) Then
                If (IsSimplePolygon()) Then

                Else
                    NotSimpleWarning.Visible = True
                End If
            Else
                NotEnoughPointsWarning.Visible = True
            End If
            If (RoomPoints.Count >= 1) Then
                RemovePointButton.Enabled = True
            End If
            SelectedPointGroup.Enabled = True
        End If

        Dim FullSimulation As VentilationSimulation
        ' AccButton stays disabled unless CanMergeExternal accepts the outline, height and layers.
        ' The simulation is read and queried while holding Simulation.cSyncLockObject.
        AccButton.Enabled = False
        SyncLock Simulation.cSyncLockObject
            FullSimulation = PanelEastin_Simulation.MySimulation
            If (RoomPoints IsNot Nothing) Then
                AccButton.Enabled = FullSimulation.CanMergeExternal(RoomPoints.ToArray(),
                    RoomHeight, PrimaryLayer, SecondaryLayer, 0, 0, 0)
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Reruns only the merge check from UpdatePointsList, for layer changes that leave the outline
    ''' unchanged.
    ''' </summary>
    Private Sub IOTypeUpdate()
        AccButton.Enabled = False
        Dim FullSimulation As VentilationSimulation
        SyncLock Simulation.cSyncLockObject
            FullSimulation = PanelEastin_Simulation.MySimulation
            If (RoomPoints IsNot Nothing) Then
                AccButton.Enabled = FullSimulation.CanMergeExternal(RoomPoints.ToArray(),
                    RoomHeight, PrimaryLayer, SecondaryLayer, 0, 0, 0)
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Runs when the dialog is shown. The secondary combo starts with "None", so for the same layer
    ''' its index is one higher than in the primary combo.
    ''' </summary>
    Private Sub UpdateIOLayerCombos(sender As Object, e As EventArgs) Handles MyBase.Shown
        PrimaryLayerCombo.Items.Clear()
        SecondaryLayerCombo.Items.Add("None")
        For Each layer In PanelMain_Instance.LayersList.Values
            PrimaryLayerCombo.Items.Add(New DetailComboItem(layer.DepthLower.ToString(), layer.DepthUpper.ToString(), layer.LayerE2i))
            SecondaryLayerCombo.Items.Add(New DetailComboItem(layer.DepthLower.ToString(), layer.DepthUpper.ToString(), layer.LayerE2i))

            If (PrimaryLayer = layer.LayerE2i) Then
                ' Items.Count - 1 is the item just added, so the combo selects the layer that
                ' matches the current field. For the primary combo this raises
                ' SelectedIndexChanged, which rereads the layer and reruns the merge check.
                PrimaryLayerCombo.SelectedIndex = PrimaryLayerCombo.Items.Count - 1
            End If

            If (SecondaryLayer = layer.LayerE2i) Then
                SecondaryLayerCombo.SelectedIndex = SecondaryLayerCombo.Items.Count - 1
            End If
        Next
    End Sub

    Public Function IsInStage(ByVal stageIndex As Integer) As Boolean
        Return True
    End Function

    Public Sub SetStage(ByVal stageNumber As Integer, ByVal include As Boolean)

    End Sub
End Class
