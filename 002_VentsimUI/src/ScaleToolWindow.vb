''' <summary>
''' Declares the ScaleToolWindow class, whose body adds no members or behavior.
''' </summary>
Public Class ScaleToolWindow

End Class
