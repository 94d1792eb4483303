Imports DevExpress.XtraTreeList.Nodes

Namespace Global.VentsimObjects

    ''' <summary>
    ''' One error or warning the model check found, as the error list shows it.
    ''' </summary>
    Public Class ErrorOrWarningRecord
        Public Property ID As Integer
        Public Property RecordID As Integer
        Public Property IsError As Boolean
        Public Property Hidden As Boolean
        Public Property ColourValue As String = ""
        Public Property range As String = ""
        Public Property Message As String = ""
        Public Property ObjectName As String = ""
        Public Property DepositID As Integer
        ''' <summary>The model items the record is about.</summary>
        Public Property DepositList As New List(Of Integer)
        ''' <summary>The list node the record is shown under, or Nothing for a record of its own.</summary>
        Public Property ParentNode As TreeListNode
    End Class

End Namespace

Namespace Global.VentsimObjects

    ''' <summary>
    ''' A key press in a tool window, passed on to the model view.
    ''' </summary>
    Public Class KeyDown
        Public Sub New(sender As Object, e As KeyEventArgs)
            Me.Sender = sender
            Me.Args = e
        End Sub

        Public ReadOnly Property Sender As Object
        Public ReadOnly Property Args As KeyEventArgs
    End Class

End Namespace

''' <summary>
''' What the tool windows share with the model view.
''' </summary>
Public Module VentsimResources
    Public ReadOnly Property Visualiser As New Visualiser()
End Module

''' <summary>
''' The model view's side of the tool windows: it hears the keys pressed in them.
''' </summary>
Public Class Visualiser
    Public Event KeyPressed(owner As Object, key As VentsimObjects.KeyDown)

    Public Sub OnKeyDown(owner As Object, key As VentsimObjects.KeyDown)
        RaiseEvent KeyPressed(owner, key)
    End Sub
End Class

Partial Class dlgError

    Private Shared Function IsChecked(node As DevExpress.XtraTreeList.Nodes.TreeListNode, Optional column As Integer = 0) As Boolean
        Return node.Checked
    End Function

    Private Shared Sub CheckNode(node As DevExpress.XtraTreeList.Nodes.TreeListNode)
        node.Checked = True
    End Sub

    Private Shared Sub UncheckNode(node As DevExpress.XtraTreeList.Nodes.TreeListNode)
        node.Checked = False
    End Sub

    Private Shared Function GetNodeList(nodes As IEnumerable(Of DevExpress.XtraTreeList.Nodes.TreeListNode)) As List(Of DevExpress.XtraTreeList.Nodes.TreeListNode)
        Return nodes.ToList()
    End Function

    ''' <summary>
    ''' The expanded nodes, each known by its first child's text, as a rebuilt list has new nodes with the same texts.
    ''' </summary>
    Private Shared Function GetExpandedNodesByChildNodeText(nodes As IEnumerable(Of DevExpress.XtraTreeList.Nodes.TreeListNode)) As HashSet(Of String)
        Return New HashSet(Of String)(nodes.Where(Function(n) n.IsExpanded AndAlso n.Nodes.Count > 0).Select(Function(n) n.Nodes(0).Text))
    End Function

    Private Shared Sub SetExpandedNodesByChildNodeText(nodes As IEnumerable(Of DevExpress.XtraTreeList.Nodes.TreeListNode), expanded As HashSet(Of String))
        For Each node In nodes
            If node.Nodes.Count > 0 AndAlso expanded.Contains(node.Nodes(0).Text) Then node.Expand()
        Next
    End Sub

    Private NotInheritable Class Brush
        ''' <summary>The colour moved the fraction amount towards white.</summary>
        Public Shared Function LighterColor(color As Color, amount As Single) As Color
            Return Color.FromArgb(color.A, CInt(color.R + (255 - color.R) * amount), CInt(color.G + (255 - color.G) * amount), CInt(color.B + (255 - color.B) * amount))
        End Function
    End Class

    Private NotInheritable Class MathHelper
        Public Shared Function Lerp(value1 As Single, value2 As Single, amount As Double) As Single
            Return CSng(value1 + (value2 - value1) * amount)
        End Function
    End Class

End Class
