''' <summary>
''' Holds an integer index and an integer color, with no behavior of its own.
''' </summary>
Public Class Track
    Public Index As Integer
    Public Color As Integer

End Class
