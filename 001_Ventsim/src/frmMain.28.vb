Imports Ventsim.PublicEnums

Partial Class frmMain

End Class
