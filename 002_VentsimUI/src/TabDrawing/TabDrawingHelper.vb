' Groups tab-drawing routines for a TabControl with an ImageList, one without and one with an
' explicit fontSize, beside a private builder of DrawItemEventArgs whose fontSize defaults to
' 8.25.
Imports VentsimUI
Imports DevExpress.XtraEditors

Namespace Global.TabDrawing
Friend Module TabDrawingHelper

    Public Sub DrawTab(ByRef tabControl As TabControl, ByRef images As ImageList, ByRef sender As Object, ByRef e As DrawItemEventArgs)
    End Sub

    Public Sub DrawTabScaled(ByRef tabControl As TabControl, ByRef images As ImageList, ByRef sender As Object, ByRef e As DrawItemEventArgs, fontSize As Single)
    End Sub

    Private Function CreateTabDrawArgs(tabControl As TabControl, images As ImageList, e As DrawItemEventArgs, Optional fontSize As Single = 8.25F) As DrawItemEventArgs

    End Function

End Module
End Namespace
