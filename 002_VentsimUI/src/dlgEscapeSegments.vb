''' <summary>
''' Fills a segment grid for the active escape setup, refilling it only when MaxModelTimeline has
''' changed since the last fill, and offers menu commands to copy the grid to the clipboard or to
''' close the dialog with a Cancel result.
''' </summary>
Public Class dlgEscapeSegments


    Public SegmentColumnNames() As String

    'Does the initial load of the segment grid
    Sub LoadPaths()
        Call LoadSegmentGrid()
    End Sub

    'The version to handle changes in units
    Private tends As Integer = Integer.MinValue
    Public Sub LoadSegmentGrid()

        'Redundant call 
        If tends = MaxModelTimeline Then Exit Sub


        ' The first call finds tends at Integer.MinValue and takes the Else branch. Later calls
        ' with a new timeline value, such as recorded 3 and now 5, repopulate through the escape
        ' object, passing True only when the timeline is 0.
        If tends > -1 AndAlso tends <> MaxModelTimeline Then
            Me.SuspendLayout()
            VentsimSafeExecution.TryExecuteSilenced(Sub() CurrentVsetup.ActiveEscape.PopulateSegmentGrid(Me.DataGridView1, (MaxModelTimeline = 0), Me.SegmentColumnNames))

            Me.ResumeLayout()



        Else
            With DataGridView1
                'Moved
                VentsimSafeExecution.TryExecuteSilenced(Sub() frmPrincipalParent.UpdateDataGrid(DataGridView1))

                With .Columns
                    'Moved to segmentgridcolors

                End With
            End With

        End If

        tends = MaxModelTimeline

    End Sub


#Region " Menu bar, the file menu, the window menu"

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()


    End Sub

    Private Sub CopyGridToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyGridToolStripMenuItem.Click
        Call VentsimSafeExecution.TryExecuteNotSilenced(Sub() CurrentVisual.CopyVentDataGridToClipBoard(Me.DataGridView1))


    End Sub

#End Region

End Class
