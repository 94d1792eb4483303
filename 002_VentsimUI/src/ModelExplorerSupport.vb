Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports VentsimObjects

''' <summary>
''' The program as the model explorer reaches it: the application and its open model.
''' </summary>
Public NotInheritable Class MyApplication

    Public Shared ReadOnly Property application As VentsimApplication
        Get
            Return SpreadsheetApp.TheApp
        End Get
    End Property

    ''' <summary>The open model (the one the property pages work on).</summary>
    Public Shared ReadOnly Property model As VentSimModel
        Get
            Return SharedData.TheModel
        End Get
    End Property

End Class

Partial Public Class VentsimApplication

    ''' <summary>Raised each time the program's message loop goes idle.</summary>
    Public Custom Event IdleEvent As EventHandler
        AddHandler(value As EventHandler)
            AddHandler System.Windows.Forms.Application.Idle, value
        End AddHandler
        RemoveHandler(value As EventHandler)
            RemoveHandler System.Windows.Forms.Application.Idle, value
        End RemoveHandler
        RaiseEvent(sender As Object, e As EventArgs)
        End RaiseEvent
    End Event

End Class

Partial Public Class ModelExplorer
    Private Shared ReadOnly Logger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()

    ''' <summary>The paths of the nodes that were expanded when the tree was last saved.</summary>
    Private savedExpandedNodes As New HashSet(Of String)

    ''' <summary>Keeps which nodes of the tree are expanded, before the tree is reset.</summary>
    Private Sub SaveTreeView(model As VentSimModel, treeView As TreeList)
        savedExpandedNodes.Clear()
        Dim pending As New Stack(Of TreeNode)(treeView.Nodes.Cast(Of TreeNode)())
        While pending.Count > 0
            Dim node = pending.Pop()
            If node.IsExpanded Then savedExpandedNodes.Add(node.FullPath)
            For Each child As TreeNode In node.Nodes
                pending.Push(child)
            Next
        End While
    End Sub

    ''' <summary>
    ''' Runs a macro's command groups on their devices. No connected-device service is in this
    ''' build, so the commands reach no device: the run is logged and the macro is left as it is.
    ''' </summary>
    Public Sub ExecuteMacro(macro As ConnectMacro)
        If macro Is Nothing OrElse macro.DevicesAndCommands Is Nothing Then Return
        Logger.Info("Macro of {0} command groups not run: no connected-device service", macro.DevicesAndCommands.Count)
    End Sub

End Class
