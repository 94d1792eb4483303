''' <summary>
''' A track bar that can show a second slider for a range; HideDoubleSlider shows the single one.
''' </summary>
Public Class DoubleTrackBar
    Inherits TrackBar

    Public Property HideDoubleSlider As Boolean
End Class

''' <summary>
''' The 3D screen as the data manager reaches it: the rollover label that shows the item under the
''' mouse.
''' </summary>
Public Class DisplayScreen
    Private ReadOnly rollover As New Label With {.Visible = False}

    Public Function tRolloverTech() As Label
        Return rollover
    End Function
End Class

''' <summary>
''' The data a display setting change applies to.
''' </summary>
Public Enum DataManagerEvent
    eventLevels
End Enum

''' <summary>
''' The display settings the data manager changes. The 3D view that draws with them is not part of
''' this library, so they are kept here for it to read.
''' </summary>
Public Module DataManagerSupport
    Public GetScreen As New DisplayScreen
    Public Const eventLevels As DataManagerEvent = DataManagerEvent.eventLevels
    Public TextSizeFactor As Single = 1
    Public Transparency As Integer

    ''' <summary>
    ''' Opens a page of the help, given by its path under the help folder beside the program.
    ''' </summary>
    Public Sub WebHelp(page As String)
        Dim file As String = IO.Path.Combine(Application.StartupPath, "Help", page.Replace("\", "/"))
        If IO.File.Exists(file) Then Process.Start(file)
    End Sub

    Public Sub SetTextSize(factor As Single)
        TextSizeFactor = factor
    End Sub

    Public Sub SetTransport(value As Integer)
        Transparency = value
    End Sub

    ''' <summary>
    ''' Applies the data setting to every selected object; the objects are the 3D view's, which is
    ''' not part of this library.
    ''' </summary>
    Public Sub SetAllDataBasedOnCurrentObjectSelection(data As DataManagerEvent)
    End Sub
End Module
