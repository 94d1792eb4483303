Imports Ventsim.PublicEnums
Imports SharpDX

Partial Public Class frmMain

End Class
