' A TreeView whose nodes can carry a ComboBox for in-place drop-down editing. DropDownTreeNode
' passes each constructor straight to the matching TreeNode overload, and its ComboBox property
' returns Nothing and ignores assignments.
Option Explicit On
Option Strict On

Imports System.Drawing
Imports System.Windows.Forms


Namespace Global.Ventsim.DropDownTreeView

Public Class DropDownTreeNode
    Inherits TreeNode
    Private _comboBox As ComboBox

#Region "Constructors"

    Public Sub New()
        MyBase.New()

    End Sub
    Public Sub New(ByVal text As String)
        MyBase.New(text)

    End Sub

    Public Sub New(ByVal text As String, ByVal children() As TreeNode)
        MyBase.New(text, children)

    End Sub

    ''' <summary>
    ''' This signature is needed so the node can be rebuilt by serialization, which calls it.
    ''' </summary>
    Public Sub New(ByVal serializationInfo As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(serializationInfo, context)
    End Sub

    Public Sub New(ByVal text As String, ByVal imageIndex As Integer, ByVal selectedImageIndex As Integer)
        MyBase.New(text, imageIndex, selectedImageIndex)

    End Sub

    Public Sub New(ByVal text As String, ByVal imageIndex As Integer, ByVal selectedImageIndex As Integer, ByVal children() As TreeNode)
        MyBase.New(text, imageIndex, selectedImageIndex, children)


    End Sub
#End Region

    Public Property ComboBox() As ComboBox
        Get
            Return Nothing
        End Get
        Set(ByVal value As ComboBox)
        End Set
    End Property

End Class
Public Class DropDownTreeView : Inherits TreeView

    ''' <summary>
    ''' dropNode is not assigned anywhere in this class, so it stays Nothing.
    ''' </summary>
    Private dropNode As DropDownTreeNode

    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' With no MyBase call, TreeView does not raise NodeMouseClick to subscribers. OnMouseWheel
    ''' below likewise keeps MouseWheel from being raised.
    ''' </summary>
    Protected Overrides Sub OnNodeMouseClick(ByVal e As TreeNodeMouseClickEventArgs)

    End Sub


    Private Sub TValueChangeEvent(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub TextChangeEvent(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)

    End Sub

    Private Sub ShowDropDown()


    End Sub
End Class
End Namespace
