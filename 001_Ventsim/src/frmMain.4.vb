Partial Class frmMain

End Class
