''' <summary>
''' A place an escape path can lead to, such as a refuge or the surface.
''' </summary>
Public Class EscapeDestination
    Public Name As String
End Class

''' <summary>
''' One escape path to a destination: its length and walking times, the links it passes in order,
''' and the worst conditions met on the way.
''' </summary>
Public Class EmergencyPathInfo
    Public Destination As EscapeDestination
    Public PathNum As Integer
    Public distance As Single
    Public Time As Single
    Public TimeUp As Single
    Public TimeFlat As Single
    Public COMax As Single
    Public OverTWAMinutes As Single
    Public OverSTELMinutes As Single
    Public minVisibility As Single
    Public MinutesOverTWA8Hour As Single
    Public LinksOrdered As New List(Of Integer)
End Class

''' <summary>
''' The panel of dlgEscapeRoutes that details the selected path.
''' </summary>
Public Class EscapePathDetailControl
    Inherits UserControl
End Class

''' <summary>
''' The panels of dlgEscapeRoutes that chart the paths.
''' </summary>
Public Class EscapePathChartControl
    Inherits UserControl
End Class

''' <summary>
''' The segments of the active escape route, one row of values per segment, in the order of the
''' segment grid's columns.
''' </summary>
Public Class EscapeRouteSegments
    Public ReadOnly Segments As New List(Of Object())

    ''' <summary>
    ''' Fills the grid with one column per name and one row per segment. A static model has one
    ''' set of results, so its rows are the same whatever the timeline.
    ''' </summary>
    Public Sub PopulateSegmentGrid(grid As DataGridView, staticModel As Boolean, columnNames() As String)
        grid.Rows.Clear()
        grid.Columns.Clear()
        For Each name As String In If(columnNames, {})
            grid.Columns.Add(name, name)
        Next
        For Each segment As Object() In Segments
            grid.Rows.Add(segment)
        Next
    End Sub
End Class

Public Class VentsimSetup
    Public ActiveEscape As New EscapeRouteSegments
End Class

''' <summary>
''' The main window's shared grid setup: read-only rows that the user neither adds nor deletes.
''' </summary>
Public Class PrincipalParent
    Public Sub UpdateDataGrid(grid As DataGridView)
        grid.ReadOnly = True
        grid.AllowUserToAddRows = False
        grid.AllowUserToDeleteRows = False
        grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub
End Class

Partial Public Class VentsimVisual
    ''' <summary>
    ''' Puts the whole grid on the clipboard as text, headers included.
    ''' </summary>
    Public Sub CopyVentDataGridToClipBoard(grid As DataGridView)
        grid.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        grid.SelectAll()
        Dim content As DataObject = grid.GetClipboardContent()
        If content IsNot Nothing Then Clipboard.SetDataObject(content)
    End Sub
End Class

''' <summary>
''' Runs a piece of work whose failure must not stop the caller: silenced failures are logged
''' only, the others are also shown to the user.
''' </summary>
Public Class VentsimSafeExecution
    Private Shared ReadOnly logger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()

    Public Shared Sub TryExecuteSilenced(work As Action)
        Try
            work()
        Catch ex As Exception
            logger.Error(ex)
        End Try
    End Sub

    Public Shared Sub TryExecuteNotSilenced(work As Action)
        Try
            work()
        Catch ex As Exception
            logger.Error(ex)
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class

Public Module EscapeRoutesSupport
    ''' <summary>
    ''' The last time step of the model's timeline; 0 for a static model.
    ''' </summary>
    Public MaxModelTimeline As Integer
    Public CurrentVsetup As New VentsimSetup
    Public frmPrincipalParent As New PrincipalParent
    Public CurrentVisual As New VentsimVisual
End Module
