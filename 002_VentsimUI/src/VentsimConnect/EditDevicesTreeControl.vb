' Declares the device tree control's fill, update and event-handler methods, all with empty
' bodies, so none of them reads or changes the tree. Button1_Click takes no sender or event
' arguments, so it cannot be attached directly as a standard EventHandler.
Imports System.Windows.Forms
Imports SharpDX
Imports CyreVan
Imports DropDownTreeView
Imports VentsimObjects
Imports System.ComponentModel.Design
Imports System.Xml.Serialization
Namespace Global.VentsimConnect

Public Class EditDevicesTreeControl

    Public Sub fillTreeView()

    End Sub

    Public Sub UpdateTreeData()

    End Sub

    Private Sub btnSetup_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click()

    End Sub

    Private Sub btnSetupLiveLiew_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnOpenDeviceMonitor_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TreeConnect_DropAreaClicked(sender As Object, e As EventArgs)

    End Sub

    Private Sub TreeConnect_SelectAreaClicked(sender As Object, e As EventArgs)

    End Sub

    Private Sub DropDownTreeView1_OnNodeRightClick(sender As Object, e As Windows.Forms.TreeViewEventArgs)

    End Sub
End Class

End Namespace
