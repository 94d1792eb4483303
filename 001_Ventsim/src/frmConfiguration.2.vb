Partial Class frmConfiguration

End Class
