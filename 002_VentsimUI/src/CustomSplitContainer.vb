' Split container that turns on double buffering when created, to cut repaint flicker.
Imports System.Windows.Forms

Public Class CustomSplitContainer
    Inherits SplitContainer

    Public Sub New()
        MyBase.New()
        Me.DoubleBuffered = True
    End Sub
End Class
