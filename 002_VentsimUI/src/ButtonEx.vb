' Button whose empty NotifyDefault override ignores being made the form's default button, so its
' look does not change.
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.VisualStyles.CheckBoxState
Imports System.Windows.Forms


Public Class ButtonEx
    Inherits Button

    Sub New()
        MyBase.New()
    End Sub

    Public Overrides Sub NotifyDefault(ByVal value As Boolean)

    End Sub

End Class
