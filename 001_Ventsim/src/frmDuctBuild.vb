' Dialog for editing duct-laying settings held in shared variables (saveOffset, saveinterval,
' saveSize, saveLeakFact, saveDuctFrict, saveR, saveFrictionIdx) that code outside the form reads.
' ShowData takes a snapshot of those variables into the form's fields, fills the boxes from them
' and pushes the offset into VisualOptions.Offset. Each box's Validated/LostFocus handler
' normalises the text with a Check function, writes the result back to its shared variable and
' calls ReDrawStart. On closing, OK must pass ValidData, Cancel copies the snapshot back and
' redraws the model, and any other result refreshes the snapshot. ShowData should run before the
' user edits, or Cancel restores stale values.
Imports SlimDX


Public Class frmDuctBuild

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Snapshot of the shared settings, written only by SaveSnapshot; zSaveLayType holds the saveR
    ''' type code in a Single.
    ''' </summary>
    Dim zSavedOffSetX As Single
    Dim zSavedOffSetY As Single
    Dim zSavedOffSetZ As Single
    Dim zSavedInterval As Single
    Dim zSavedSize As Single
    Dim zSavedLeakage As Single
    Dim zSavedFriction As Single
    Dim zSaveLayType As Single
    Dim zSaveDFrictionidx As Integer

    Private Sub frmDuctBuild_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only OK and Cancel results touch the shared settings here; any other result goes to the
        ' Else branch at the bottom.
        If DialogResult = DialogResult.OK Or DialogResult = DialogResult.Cancel Then

            If DialogResult = DialogResult.OK Then
                ' Setting e.Cancel keeps the dialog open so the boxes can be corrected, and Exit
                ' Sub skips everything below.
                If Not ValidData() Then e.Cancel = True : Exit Sub

            Else
                ' With CloseReason None the Cancel path returns before restoring, so the edited
                ' shared values are kept.
                If e.CloseReason = CloseReason.None Then Exit Sub

                saveOffset.X = zSavedOffSetX
                saveOffset.Y = zSavedOffSetY
                saveOffset.Z = zSavedOffSetZ
                saveinterval = zSavedInterval
                saveSize = zSavedSize
                saveLeakFact = zSavedLeakage
                saveDuctFrict = zSavedFriction
                saveR = zSaveLayType
                saveFrictionIdx = zSaveDFrictionidx
                ' The boxes show the restored values again, so checking them as the dialog
                ' closes keeps those values.
                ShowData()

                ' SetReDraw runs even when the repaint below is skipped.
                ControlForm.model.SetReDraw()

                ' btnSim sets g_blockform True only while simsDuct runs; while it is True, this
                ' repaint is skipped.
                If g_blockform = False Then ControlForm.model.RePaint(True)

            End If

        Else

            ' Refreshing the snapshot here means a later Cancel returns to the values current at
            ' this close, not to those from ShowData.
            SaveSnapshot()

        End If

    End Sub

    ''' <summary>Keeps the saved duct settings, which Cancel puts back.</summary>
    Private Sub SaveSnapshot()
        zSavedOffSetX = saveOffset.X
        zSavedOffSetY = saveOffset.Y
        zSavedOffSetZ = saveOffset.Z
        zSavedInterval = saveinterval
        zSavedSize = saveSize
        zSavedLeakage = saveLeakFact
        zSavedFriction = saveDuctFrict
        zSaveLayType = saveR
        zSaveDFrictionidx = saveFrictionIdx
    End Sub

    ''' <summary>
    ''' Because it handles both Validated and LostFocus, this can run twice on one focus change,
    ''' normalising and storing each time. It also refills the offset boxes from
    ''' VisualOptions.Offset and stores that as saveOffset, so the saved offset comes from
    ''' VisualOptions rather than from the offset boxes.
    ''' </summary>
    Private Sub txtPathInterval_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPathInterval.Validated, txtPathInterval.LostFocus

        txtPathInterval.Text = CheckTextPath(txtPathInterval.Text)

        saveinterval = CSng(txtPathInterval.Text)

        TxtDOffsetX.Text = VisualOptions.Offset.X.ToString
        TxtDOffsetY.Text = VisualOptions.Offset.Y.ToString
        TxtDOffsetZ.Text = VisualOptions.Offset.Z.ToString

        saveOffset = VisualOptions.Offset

        ReDrawStart()

    End Sub

    Private Sub txtSize_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSize.Validated, txtSize.LostFocus

        txtSize.Text = CheckTextSize(txtSize.Text)

        ' The stored size depends only on the duct type index: in each case both branches store
        ' the same fixed value, whatever number was typed. For example, index 5 stores 0.305,
        ' which the label shows as "0.31". An index of -1 matches no case and leaves saveSize
        ' unchanged.
        Select Case CmbRTypeDuct.SelectedIndex

            Case 0 'rigid

                If CInt(txtSize.Text) <> 150 Then
                    saveSize = 0.15
                Else
                    saveSize = 0.15
                End If

            Case 1 'Lay Flat

                If CInt(txtSize.Text) <> 102 Then
                    saveSize = 0.1
                Else
                    saveSize = 0.1
                End If

            Case 2 'Rigid Semi

                If CInt(txtSize.Text) <> 150 Then
                    saveSize = 0.15
                Else
                    saveSize = 0.15
                End If

            Case 3 ' Canvas

                If CInt(txtSize.Text) <> 152 Then
                    saveSize = 0.15
                Else
                    saveSize = 0.15
                End If

            Case 4 ' Canvas with Zip

                If CInt(txtSize.Text) <> 152 Then
                    saveSize = 0.15
                Else
                    saveSize = 0.15
                End If

            Case 5 ' lightweight Flexible

                If CInt(txtSize.Text) <> 305 Then
                    saveSize = 0.305
                Else
                    saveSize = 0.305
                End If

            Case 6 ' collapsible Flexible

                If CInt(txtSize.Text) <> 76 Then
                    saveSize = 0.076
                Else
                    saveSize = 0.076
                End If

        End Select

        lblDiameter.Text = saveSize.ToString("F2")

        ReDrawStart()

    End Sub

    Private Sub txtLeakageFactor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLeakageFactor.Validated, txtLeakageFactor.LostFocus

        txtLeakageFactor.Text = CheckTextMult(txtLeakageFactor.Text)

        saveLeakFact = CSng(txtLeakageFactor.Text)

        ReDrawStart()

    End Sub

    ''' <summary>
    ''' Reads the friction text box, not the combo; the combo only reaches saveDuctFrict through the
    ''' text that CmbKTypeDuct_SelectedIndexChanged copies into that box.
    ''' </summary>
    Private Sub CmbKType_Validated() Handles CmbKTypeDuct.Validated, CmbKTypeDuct.LostFocus

        txtDuctFriction.Text = CheckTextK(txtDuctFriction.Text)

        saveDuctFrict = CSng(txtDuctFriction.Text)

        ReDrawStart()

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' On a failed check the form stays open with no DialogResult set; FormClosing repeats the
        ' ValidData check for any OK close.
        If Not ValidData() Then Exit Sub

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the index of the last item equal to b. When nothing matches, the function's default
    ''' of 0 is returned, which looks the same as a match at index 0.
    ''' </summary>
    Private Function CmbPosition(ByVal C As ComboBox, ByVal b As Integer) As Integer
        Dim i As Integer
        For i = 0 To C.Items.Count - 1
            If C.Items(i) = b Then CmbPosition = i
        Next
    End Function

    Private Sub CmbRTypeDuct_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbRTypeDuct.SelectedIndexChanged
        ' Maps the combo index to the saveR code: 0→0, 1→2, 2→3, 3→5, 4→6, 5→4, 6→7. ShowData uses
        ' the reverse mapping. Rigid types keep 0.152 only if saveSize already equals it,
        ' otherwise they set 0.15. Canvas types keep 0.076, otherwise they set 0.152.
        Select Case CmbRTypeDuct.SelectedIndex
            Case 0

                saveR = 0
                If saveSize <> 0.152 Then
                    saveSize = 0.15
                Else
                    saveSize = 0.152
                End If

            Case 1

                saveR = 2
                saveSize = 0.1

            Case 2

                saveR = 3
                If saveSize <> 0.152 Then
                    saveSize = 0.15
                Else
                    saveSize = 0.152
                End If

            Case 3  'Canvas
                saveR = 5
                If saveSize <> 0.076 Then
                    saveSize = 0.152
                Else
                    saveSize = 0.076
                End If

            Case 4 'Canvas with Zip

                saveR = 6
                If saveSize <> 0.076 Then
                    saveSize = 0.152
                Else
                    saveSize = 0.076
                End If

            Case 5 'Lightweight Duct

                saveR = 4
                saveSize = 0.305

            Case 6 ' Collapsible Duct

                saveR = 7
                saveSize = 0.076

        End Select

    End Sub

    Private Sub CmbKTypeDuct_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbKTypeDuct.SelectedIndexChanged
        ' Copies the combo text only; saveDuctFrict changes when CmbKType_Validated runs.
        txtDuctFriction.Text = CmbKTypeDuct.Text
    End Sub

    Public Sub ShowData()

        ' The settings the dialog opens with are what Cancel restores.
        SaveSnapshot()

        Call SetFrictionFactors()

        ' Runs after SetFrictionFactors so the text is set on the combo as that call leaves it.
        CmbKTypeDuct.Text = saveDuctFrictList
        ' Setting SelectedIndex here fires CmbRTypeDuct_SelectedIndexChanged when the index
        ' changes, and that handler rewrites saveSize. The diameter and size boxes are filled
        ' below, so they show the size the handler leaves.
        Select Case saveR
            Case 2
                CmbRTypeDuct.SelectedIndex = 1
            Case 3
                CmbRTypeDuct.SelectedIndex = 2
            Case 5
                CmbRTypeDuct.SelectedIndex = 3
            Case 6
                CmbRTypeDuct.SelectedIndex = 4
            Case 4
                CmbRTypeDuct.SelectedIndex = 5
            Case 7
                CmbRTypeDuct.SelectedIndex = 6
            ' Codes 0, 1 or any other unlisted value select index 0. If the index was already 0
            ' the handler does not fire and saveR keeps its code.
            Case Else
                CmbRTypeDuct.SelectedIndex = 0
        End Select

        lblDiameter.Text = saveSize.ToString("F2")

        ' Each box is formatted with F2 and then passed through its Check function, the same
        ' normalisation the Validated handlers apply.
        txtSize.Text = saveSize.ToString("F2")
        txtSize.Text = CheckTextSize(txtSize.Text)

        txtLeakageFactor.Text = saveLeakFact.ToString("F2")
        txtLeakageFactor.Text = CheckTextMult(txtLeakageFactor.Text)

        txtDuctFriction.Text = CStr(saveDuctFrict)
        txtDuctFriction.Text = CheckTextK(txtDuctFriction.Text)

        txtPathInterval.Text = saveinterval.ToString("F2")
        txtPathInterval.Text = CheckTextPath(txtPathInterval.Text)

        TxtDOffsetX.Text = saveOffset.X.ToString("F2")
        TxtDOffsetX.Text = CheckTextPath(TxtDOffsetX.Text)
        TxtDOffsetY.Text = saveOffset.Y.ToString("F2")
        TxtDOffsetY.Text = CheckTextPath(TxtDOffsetY.Text)
        TxtDOffsetZ.Text = saveOffset.Z.ToString("F2")
        TxtDOffsetZ.Text = CheckTextPath(TxtDOffsetZ.Text)

        ' The offset goes into VisualOptions from the normalised boxes; txtPathInterval_Validated
        ' later copies it back into saveOffset.
        VisualOptions.Offset.X = CSng(TxtDOffsetX.Text)
        VisualOptions.Offset.Y = CSng(TxtDOffsetY.Text)
        VisualOptions.Offset.Z = CSng(TxtDOffsetZ.Text)
    End Sub

    Private Sub btnModify_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModify.Click

        ' Closes without ValidData and without setting DialogResult here, so FormClosing takes
        ' whichever branch the current result selects.
        modDuct()
        Me.Close()
    End Sub

    Private Sub btnSim_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSim.Click

        If Not ValidData() Then Exit Sub

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ' The flag is raised only for the duration of simsDuct, so the Cancel path's repaint check
        ' sees it set only during the simulation.
        g_blockform = True
        simsDuct()
        g_blockform = False

        Me.Close()

    End Sub

End Class
