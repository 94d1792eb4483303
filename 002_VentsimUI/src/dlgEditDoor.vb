' Dialog for editing a door. UpdateInfo writes the door argument's index into txtIndexMain. It
' then refreshes the global g_doorSheffer by looking it up under g_Doorname through g_soe, and
' copies that door's pressure element WB_IN and WB_OUT values into txtMIN and txtMOUT. IsInStage
' answers True for every stage.
Imports ceometric.VectorGeometry
Imports VentsimNoteForms.VentsimNoteFormTemplate
Imports VentsimObjects

Public Class dlgEditDoor
    Public StageBits As Long
    Public editSelection As Integer = 0
    Private chartBoxesLoaded As Boolean = False
    Private dataGridLoaded As Boolean = False
    Private worksheetDataLoaded As Boolean = False
    Private timeEventsLoaded As Boolean = False

    Private Sub AckButton_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Only the index comes from the door argument. The pressure values come from whichever door
    ''' g_soe returns for g_Doorname. Callers should therefore set g_Doorname to this same door
    ''' first, or the dialog shows one door's index beside another door's pressures.
    ''' </summary>
    Sub UpdateInfo(door As Door)
        ' Load infostring with text from door structure and selection
        ' The following item's text does not change with selection
        Me.txtIndexMain.Text = door.Index.ToString

        ' The current g_doorSheffer is passed into the lookup and the result is written back over
        ' it. Later readers of the global see whatever this lookup returned.
        g_doorSheffer = g_soe.getDoorUsingName(g_Doorname, g_doorSheffer)

        'Load the pressure element information into text boxes
        Me.txtMIN.Text = g_doorSheffer.pressureElement.WB_IN
        Me.txtMOUT.Text = g_doorSheffer.pressureElement.WB_OUT

    End Sub

    Private Sub cmdDoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PrimaryLayerCombo_SelectedIndexChanged()
    End Sub

    Private Sub SecondaryLayerCombo_SelectedIndexChanged()
    End Sub

    Private Sub closeWindow(sender As Object, e As EventArgs)
    End Sub

    Private Sub setSelectedObject(sender As Object, e As EventArgs)
    End Sub

    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <param name="stageIndex"></param>
    Public Function IsInStage(ByVal stageIndex As Integer) As Boolean
        ' Any stageIndex gives True, and StageBits is not read here. Every stage counts as
        ' included.
        Return True
    End Function

    ''' <param name="stageNumber"></param>
    ''' <param name="include"></param>
    Public Sub SetStage(ByVal stageNumber As Integer, ByVal include As Boolean)
    End Sub

    Private Sub EventList_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnAddEvent_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnDeleteVentfire_Click(sender As Object, e As MouseEventArgs)

    End Sub

    Public Sub VentFireOnOff()

    End Sub

    Private Sub EventList_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub cmbFireEvent_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub setControlList(ByVal index As Integer)

    End Sub

    Private Sub pictVentFireOnOff_Click(sender As Object, e As EventArgs, Optional ByVal index As Integer = -1)

    End Sub

    Private Sub cmbExtendedData_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnEditFavorites_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnEditPresetVentfire_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnDeleteExtended_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub OpenOutwardsCheck_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnGraphItem_Click(sender As Object, e As EventArgs)
    End Sub
End Class
