Imports SharpDX

Imports Ventsim.SortCustom
Imports Ventsim.PublicEnums

Partial Public Class frmMain

End Class
