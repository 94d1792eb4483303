' Stand-in for the ZalnorexLicensing assembly: the messages the licence server sends to the user.
' The stand-in's server sends none, so a new instance holds no messages; the members work on
' whatever rows the list holds.
Namespace ZalnorexLicensing

    Public Class VentsimMailMessages
        ' Columns of one message row in info.
        Public ReadOnly info_subjectLoc As Integer = 0
        Public ReadOnly info_senderLoc As Integer = 1
        Public ReadOnly info_dateLoc As Integer = 2
        Public ReadOnly info_readLoc As Integer = 3
        Public ReadOnly info_remoteidLoc As Integer = 4
        Public ReadOnly info_priorityLoc As Integer = 5

        ''' <summary>One row of text columns per message.</summary>
        Public ReadOnly Property info As New List(Of List(Of String))
        Public ReadOnly Property VentsimUser As New MailUsers
        Public ReadOnly Property Options As New MailOptions

        Public Function get_message_priority(index As Integer) As String
            Return info(index)(info_priorityLoc)
        End Function

        ''' <summary>Marks the message read.</summary>
        Public Sub read(index As Integer)
            info(index)(info_readLoc) = "True"
        End Sub
    End Class

    Public Class MailOptions
        ''' <summary>Address of the mail page; the refusing server gives none.</summary>
        Public Property MailServer As String = ""
    End Class

    ''' <summary>The users known to the server: rows of email, first name, last name.</summary>
    Public Class MailUsers
        Public ReadOnly Property users As New List(Of String())

        ''' <summary>The row of the user with this email, or Nothing.</summary>
        Public Function get_user_email(email As String) As String()
            Return users.FirstOrDefault(Function(u) String.Equals(u(0), email, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function get_user_firstname(user As String()) As String
            Return If(user Is Nothing, "", user(1))
        End Function

        Public Function get_user_lastname(user As String()) As String
            Return If(user Is Nothing, "", user(2))
        End Function
    End Class

End Namespace
