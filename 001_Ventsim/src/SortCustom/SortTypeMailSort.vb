Option Explicit On
Imports ChasmLicensing
Namespace SortCustom
''' <summary>
''' Used to sort the mail messages into order.
''' </summary>
Public Class SortTypeMailSort

    Public Function Compare(ByVal x As TypeMailMessages, ByVal y As TypeMailMessages) As Integer

        ' Ascending by MailID: negative when x sorts first, zero when equal.
        Return x.MailID - y.MailID

    End Function

End Class
End Namespace
