Imports System.Runtime.CompilerServices

''' <summary>
''' The check-box tree of frmSelect: its nodes, the saved check states it copies to and
''' from, and the tree helpers it calls.
''' </summary>
Public Class TreeNodeEx
    Inherits TreeNode

    ''' <summary>The node's slot in its group's saved check states.</summary>
    Public Property UIndex As Integer

    Public Sub New(ByVal name As String, ByVal text As String, ByVal uIndex As Integer)
        MyBase.New(text)
        Me.Name = name
        Me.UIndex = uIndex
    End Sub
End Class

''' <summary>The saved check states of one group of the tree.</summary>
Public Class TreeViewDataSet
    Public Values(3 * maxLevels - 1) As Boolean
End Class

Public Module SelectTree

    ''' <summary>The most children a Node or Airway sub-group can hold; each has its own block of saved states.</summary>
    Public Const maxLevels As Integer = 100

    ''' <summary>Joins the parts of a tree name.</summary>
    Public Const c1 As String = "|"

    ''' <summary>The name used when the tree has no colour group.</summary>
    Public Const strTreeMissing As String = "missing"

    ''' <summary>The saved check states, one set per group of frmSelect.t.</summary>
    Public TreeViewDataM As TreeViewDataSet() = NewTreeViewData()
    Public ArrTreeViewData As TreeViewDataSet() = TreeViewDataM
    Public TreeViewData As TreeViewDataSet() = TreeViewDataM

    Private Function NewTreeViewData() As TreeViewDataSet()
        Return Enumerable.Range(0, [Enum].GetValues(GetType(frmSelect.t)).Length).Select(Function(i) New TreeViewDataSet).ToArray()
    End Function

    ''' <summary>The child of parent at position index, or Nothing when there is none.</summary>
    <Extension()>
    Public Function FindNodeByIndex(ByVal tree As TreeView, ByVal parent As TreeNode, ByVal index As Integer) As TreeNode
        If index < 0 OrElse index >= parent.Nodes.Count Then Return Nothing
        Return parent.Nodes(index)
    End Function

    ''' <summary>The first node anywhere in the tree with this name, or Nothing.</summary>
    <Extension()>
    Public Function FindNode(ByVal tree As TreeView, ByVal name As String) As TreeNode
        Return tree.Nodes.Find(name, True).FirstOrDefault()
    End Function

    ''' <summary>2 when the node and everything under it is checked, 0 when none of it is, else 1.</summary>
    <Extension()>
    Public Function GetAllCheckStatus(ByVal node As TreeNode) As Integer
        Dim states As List(Of Boolean) = SelfAndBelow(node).Select(Function(below) below.Checked).ToList()
        If states.All(Function(s) s) Then Return 2
        If Not states.Any(Function(s) s) Then Return 0
        Return 1
    End Function

    <Extension()>
    Public Sub CheckAll(ByVal node As TreeNode)
        For Each below As TreeNode In SelfAndBelow(node)
            below.Checked = True
        Next
    End Sub

    <Extension()>
    Public Sub UncheckAll(ByVal node As TreeNode)
        For Each below As TreeNode In SelfAndBelow(node)
            below.Checked = False
        Next
    End Sub

    Private Function SelfAndBelow(ByVal node As TreeNode) As List(Of TreeNode)
        Dim all As New List(Of TreeNode) From {node}
        For Each child As TreeNode In node.Nodes
            all.AddRange(SelfAndBelow(child))
        Next
        Return all
    End Function

    ''' <summary>Stops a tree from painting while many of its nodes change.</summary>
    Public Sub SuspendDrawing(ByVal tree As TreeView)
        tree.BeginUpdate()
    End Sub

    ''' <summary>Lets the tree paint again, at once when refresh is set.</summary>
    Public Sub ResumeDrawing(ByVal tree As TreeView, ByVal refresh As Boolean)
        tree.EndUpdate()
        If refresh Then tree.Refresh()
    End Sub

    ''' <summary>The graphic name of a level and air type pair.</summary>
    Public Function GraphicItem(ByVal name As String) As String
        Return name.Trim()
    End Function

    Public Function IsStringInArray(ByVal value As String, ByVal values() As String) As Boolean
        Return values IsNot Nothing AndAlso Array.IndexOf(values, value) >= 0
    End Function

    ''' <summary>Redraws the view from the current filter.</summary>
    Public Sub resetView()
        _scene.drawView()
    End Sub

End Module
