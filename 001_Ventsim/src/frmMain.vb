Partial Public Class frmMain

End Class
