Imports System.Runtime.Serialization.Formatters.Binary
Imports VentsimObjects

''' <summary>
''' How the open model came to be: made new (it has no file yet) or opened from its file.
''' </summary>
Public Enum OpenModeConstant
    eNewModel
    eOpenModel
End Enum

''' <summary>
''' The model's file: its name and the levels it holds.
''' </summary>
Public Class ModelFile
    ''' <summary>The open model's file (TheApp.CurrentModel.Path).</summary>
    Public Property FileName As String
        Get
            Return TheApp.CurrentModel.Path
        End Get
        Set(value As String)
            TheApp.CurrentModel.Path = value
        End Set
    End Property
    Public Levels As Level() = {}

    ''' <summary>Writes the model's levels to its file.</summary>
    Public Sub Save()
        Using stream As New IO.FileStream(FileName, IO.FileMode.Create)
            Call New BinaryFormatter().Serialize(stream, Levels)
        End Using
    End Sub
End Class

''' <summary>
''' The model window: how its model was opened and its file.
''' </summary>
Public Class ModelWindow
    Public OpenMode As OpenModeConstant = OpenModeConstant.eNewModel
    Public ModelFile As New ModelFile
End Class

Public Module LevelsSupport
    Public MapWin As New ModelWindow
End Module

Partial Public Class frmLevels

    Private Sub frmLevels_Load(sender As Object, e As EventArgs) Handles Me.Load
        m_Levels = CopyLevels(MapWin.ModelFile.Levels)
        BindData()
    End Sub

    Private Shared Function CopyLevels(levels As Level()) As Level()
        Return levels.ToArray()
    End Function

    ''' <summary>
    ''' Shows the working levels, a grid row per table row. The rows are added, not bound: bound to the
    ''' table, Mono's grid adds a row typed in its new row twice. An open edit is cancelled and the current
    ''' cell let go first: Mono's grid keeps both on the cleared rows and throws on the next cell move.
    ''' The grid then takes the focus the closed edit held, so it keeps the keyboard.
    ''' </summary>
    Private Sub BindData()
        Datagrid.CancelEdit()
        Datagrid.CurrentCell = Nothing
        Datagrid.Focus()
        Datagrid.Rows.Clear()
        For Each row As DataRow In CreateDataTable(m_Levels).Rows
            Datagrid.Rows.Add(row.ItemArray)
        Next
    End Sub

    ''' <summary>One row per level, numbered from 1 in order.</summary>
    Private Shared Function CreateDataTable(levels As Level()) As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("LevelNumber", GetType(Integer))
        dt.Columns.Add("levelName", GetType(String))
        dt.Columns.Add("RangeMinimum", GetType(Single))
        dt.Columns.Add("RangeMaximum", GetType(Single))
        For i As Integer = 0 To levels.Length - 1
            dt.Rows.Add(i + 1, levels(i).name, levels(i).minRL, levels(i).maxRL)
        Next
        Return dt
    End Function

    ''' <summary>The levels with the level put in at the index.</summary>
    Private Shared Function InsertLevels(levels As Level(), level As Level, index As Integer) As Level()
        Dim list As New List(Of Level)(levels)
        list.Insert(index, level)
        Return list.ToArray()
    End Function

    ''' <summary>The levels without the one at the index.</summary>
    Private Shared Function DeleteLevelByIndex(index As Integer, levels As Level()) As Level()
        Dim list As New List(Of Level)(levels)
        list.RemoveAt(index)
        Return list.ToArray()
    End Function

    ''' <summary>Takes the names and reduced levels typed in the grid into the working levels.</summary>
    Private Sub ValidateLevels()
        Datagrid.EndEdit()
        Dim rows As DataGridViewRow() = Datagrid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToArray()
        ' Rows typed in the grid's new row become levels after the working ones.
        If rows.Length > m_Levels.Length Then ReDim Preserve m_Levels(rows.Length - 1)
        Dim value As Single
        For i As Integer = 0 To Math.Min(rows.Length, m_Levels.Length) - 1
            Dim row As DataGridViewRow = rows(i)
            m_Levels(i).name = Convert.ToString(row.Cells("levelName").Value)
            If Single.TryParse(Convert.ToString(row.Cells("RangeMinimum").Value), value) Then m_Levels(i).minRL = value
            If Single.TryParse(Convert.ToString(row.Cells("RangeMaximum").Value), value) Then m_Levels(i).maxRL = value
        Next
    End Sub

    ''' <summary>Asks where to save a new model; True when a file was chosen.</summary>
    Private Function SaveFile() As Boolean
        Using dialog As New SaveFileDialog()
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return False
            TheApp.CurrentModel.Path = dialog.FileName
            MapWin.OpenMode = OpenModeConstant.eOpenModel
            Return True
        End Using
    End Function

    ''' <summary>Gives the model a copy of the levels.</summary>
    Private Shared Sub SaveLevels(levels As Level())
        MapWin.ModelFile.Levels = CopyLevels(levels)
    End Sub

    ''' <summary>Goes back to the levels the model holds.</summary>
    Private Sub PerformUndo()
        m_Levels = CopyLevels(MapWin.ModelFile.Levels)
        BindData()
        m_Modified = False
    End Sub
End Class
