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
    Public FileName As String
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

    ''' <summary>Shows the working levels; each grid column shows the table column of its own name.</summary>
    Private Sub BindData()
        Datagrid.AutoGenerateColumns = False
        For Each column As DataGridViewColumn In Datagrid.Columns
            column.DataPropertyName = column.Name
        Next
        Datagrid.DataSource = CreateDataTable(m_Levels)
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
        Dim dt As DataTable = TryCast(Datagrid.DataSource, DataTable)
        If dt Is Nothing Then Return
        For i As Integer = 0 To Math.Min(dt.Rows.Count, m_Levels.Length) - 1
            Dim row As DataRow = dt.Rows(i)
            m_Levels(i).name = If(row.IsNull("levelName"), "", CStr(row("levelName")))
            If Not row.IsNull("RangeMinimum") Then m_Levels(i).minRL = CSng(row("RangeMinimum"))
            If Not row.IsNull("RangeMaximum") Then m_Levels(i).maxRL = CSng(row("RangeMaximum"))
        Next
    End Sub

    ''' <summary>Asks where to save a new model; True when a file was chosen.</summary>
    Private Function SaveFile() As Boolean
        Using dialog As New SaveFileDialog()
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return False
            MapWin.ModelFile.FileName = dialog.FileName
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
