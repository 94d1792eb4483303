Imports SharpDX
Partial Public Class frmMain

End Class
