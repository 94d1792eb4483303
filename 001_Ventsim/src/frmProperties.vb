Partial Public Class frmProperties

End Class
