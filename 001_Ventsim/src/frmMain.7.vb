Imports ceometric
Imports SharpDX
Imports Ventsim.SortCustom

Partial Public Class frmMain

End Class
