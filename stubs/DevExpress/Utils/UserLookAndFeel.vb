' Stands in for DevExpress.LookAndFeel.UserLookAndFeel: the skin settings of a control. Windows
' Forms has no skins, so it only keeps the flag the parts set.
Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace
