Imports VentsimObjects
Imports NLog

''' <summary>
''' Dialog for editing the model's levels. m_Levels is the working copy, and grid row N always shows
''' m_Levels(N); the columns are not sortable so that this holds.
''' </summary>
Public Class frmLevels
    Private m_Levels() As Level
    Private m_Modified As Boolean

    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        ValidateLevels()
        ' Save Levels
        If MapWin.OpenMode = OpenModeConstant.eNewModel Then
            ' A new model has no file yet, so the levels and model are saved only if SaveFile
            ' returns True. Otherwise m_Modified stays set.
            If SaveFile() = True Then
                SaveLevels(m_Levels)
                MapWin.ModelFile.Save()
                m_Modified = False
            End If
        Else
            SaveLevels(m_Levels)
            MapWin.ModelFile.Save()
            m_Modified = False
        End If
    End Sub

    Private Sub frmLevels_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click, PasteToolStripMenuItem1.Click
        Dim data As DataObject = Clipboard.GetDataObject()
        ' An empty clipboard (Nothing under Mono), or anything on it other than a Level array,
        ' gives Nothing here, and the paste is skipped.
        Dim levelData() As Level = CType(data?.GetData(GetType(Level())), Level())
        If levelData Is Nothing Then Exit Sub

        ' Paste levels here
        For Each pastedLevel In levelData
            ' Every pasted level goes in at the index of the first selected row; with no row
            ' selected, after the last level, as Insert does.
            m_Levels = InsertLevels(m_Levels, pastedLevel, If(Datagrid.SelectedRows.Count > 0, Datagrid.SelectedRows(0).Index, m_Levels.Length))
        Next
        BindData()
        m_Modified = True
    End Sub

    Private Sub UndoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click

    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click, CopyToolStripMenuItem1.Click
        ' Typed rows become levels first, as Save and Insert do, so each selected row has its level.
        ValidateLevels()
        ' Put all selected rows into an array of levels
        Dim LevelsToCopy(Datagrid.SelectedRows.Count - 1) As Level
        For i As Integer = 0 To Datagrid.SelectedRows.Count - 1
            LevelsToCopy(i) = m_Levels(Datagrid.SelectedRows(i).Index)
        Next

        ' Store into clipboard
        Dim data As DataObject = New DataObject(LevelsToCopy)
        Clipboard.SetDataObject(data)
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        Datagrid.SelectAll()
    End Sub

    Private Sub InsertLevel(sender As Object, e As EventArgs) Handles InsertLevelToolStripMenuItem.Click, InsertLevelToolStripMenuItem1.Click
        ' Inserts a copy of the level at the first selected cell's row; with no level selected
        ' (none, or the new row), a new level after the last.
        ValidateLevels()
        Dim index As Integer = If(Datagrid.SelectedCells.Count > 0, Datagrid.SelectedCells(0).RowIndex, m_Levels.Length)
        m_Levels = InsertLevels(m_Levels, If(index < m_Levels.Length, m_Levels(index), New Level), index)
        BindData()
        m_Modified = True
    End Sub

    Private Sub DeleteLevel(sender As Object, e As EventArgs) Handles DeleteLevelToolStripMenuItem.Click, DeleteLevelToolStripMenuItem1.Click
        Dim r As DataGridViewRow

        For Each r In Me.Datagrid.SelectedRows
            m_Levels = DeleteLevelByIndex(r.Index, m_Levels)
            BindData()
            m_Modified = True
        Next
    End Sub

    Public Sub FindLevels()

    End Sub

    Private m_AutoLevels As List(Of AutoLevel)

    Public Sub AddLevel(top As Single, bottom As Single, index As Integer)

    End Sub

    Private lodMaxX As Single
    Private lodMinX As Single

    Public Class AutoLevel
        Public MaxRL As Single
        Public MinRL As Single
        Private m_Rectangle As Rectangle
        Public LevelName As String
        Public AirwaysInLevel As List(Of Integer)

        Public Function Intersect(top As Single, bottom As Single) As Boolean
            Return True
        End Function
    End Class

    Private Sub Undo(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click
        PerformUndo()
    End Sub

End Class
