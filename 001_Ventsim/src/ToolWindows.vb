Imports WeifenLuo.WinFormsUI.Docking

''' <summary>
''' The edit window the main window docks into its dock panel.
''' </summary>
Public Class EditToolWindow
    Inherits DockContent

    Public Sub New()
        Me.Text = "Edit"
        Me.HideOnClose = False
    End Sub

    ''' <summary>
    ''' Takes the window out of its dock panel and closes it.
    ''' </summary>
    Public Sub CloseDynamic()
        Me.Close()
    End Sub
End Class

''' <summary>
''' The model explorer, docked in the place of the edit window.
''' </summary>
Public Class ModelExplorerForm
    Inherits EditToolWindow

    Public Sub New()
        Me.Text = "Model Explorer"
    End Sub
End Class

''' <summary>
''' The advanced selection window; MainForm is the main window it selects in.
''' </summary>
Public Class SelectionHierarchalAdvancedToolWindow
    Inherits DockContent

    Public Property MainForm As frmMainForm

    Public Sub New()
        Me.Text = "Advanced Select"
    End Sub
End Class

''' <summary>
''' The probe explorer window.
''' </summary>
Public Class ProbeExplorer
    Inherits DockContent

    Public Sub New()
        Me.Text = "Probe Explorer"
    End Sub
End Class

''' <summary>
''' The model statistics window.
''' </summary>
Public Class ModelStatistics
    Inherits DockContent

    Public Sub New()
        Me.Text = "Model Statistics"
    End Sub
End Class

''' <summary>
''' The custom legend window.
''' </summary>
Public Class CustomLegendForm
    Inherits DockContent

    Public Sub New()
        Me.Text = "Legend"
    End Sub
End Class

''' <summary>
''' The main tab the main window keeps a field for.
''' </summary>
Public Class MainTab
    Inherits UserControl
End Class
