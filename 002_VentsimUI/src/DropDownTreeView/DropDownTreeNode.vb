' A TreeNode subclass that exposes a ComboBox property, with constructors matching TreeNode's
' forms for text, image indexes, child nodes and deserialization.
Imports System.Runtime.Serialization


Namespace DropDownTreeView
Public Class DropDownTreeNode
    Inherits TreeNode

    Private nodeComboBox As ComboBox

    Public Sub New()
    End Sub

    Public Sub New(ByVal text As String)
    End Sub
    Public Sub New(ByVal text As String, ByVal children() As TreeNode)
    End Sub
    ''' <summary>
    ''' None of these constructors calls MyBase.New with its arguments, so only the parameterless
    ''' TreeNode constructor runs and the text, images and children passed in are not applied.
    ''' </summary>
    Public Sub New(ByVal serializationInfo As SerializationInfo, ByVal context As StreamingContext)
    End Sub
    Public Sub New(ByVal text As String, ByVal imageIndex As Integer, ByVal selectedImageIndex As Integer)
    End Sub
    Public Sub New(ByVal text As String, ByVal imageIndex As Integer, ByVal selectedImageIndex As Integer, ByVal children() As TreeNode)
    End Sub

    ''' <summary>
    ''' The getter returns Nothing whatever is assigned.
    ''' </summary>
    Public Property ComboBox() As ComboBox
        Get
            Return Nothing
        End Get
        Set(ByVal value As ComboBox)
        End Set
    End Property

End Class
End Namespace
