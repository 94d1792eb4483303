Imports Ventsim.PublicEnums

Partial Public Class frmMain

End Class
