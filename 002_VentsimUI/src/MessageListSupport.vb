''' <summary>
''' A licence server message opened from the message list: who sent it, its subject and the
''' server's id for it, which a reply refers to.
''' </summary>
Public Class dlgMessageBox
    Inherits Form

    Public ReadOnly IsReply As Boolean
    Public ParentFrom As String
    Public Subject As String
    Public ParentRemoteId As String

    Public Sub New(isReply As Boolean)
        Me.IsReply = isReply
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
