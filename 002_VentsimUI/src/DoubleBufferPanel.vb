' Panel that turns on double buffering when it is created, to cut repaint flicker.
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.VisualStyles.CheckBoxState
Imports System.Windows.Forms

Public Class DoubleBufferPanel
    Inherits Panel

    Public Sub New()
        MyBase.New()
        Me.DoubleBuffered = True
    End Sub
End Class
