Imports ceometric
Imports SharpDX
Imports Ventsim.PublicEnums

Partial Public Class frmMain

End Class
