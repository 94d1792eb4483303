' Declares an empty, assembly-internal class with no members or behavior.
Imports VentsimUI
Namespace Global.VentsimControls
Friend Class BlankUserControl

End Class
End Namespace
