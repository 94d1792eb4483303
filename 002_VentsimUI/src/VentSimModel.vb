''' <summary>
''' The open model's network as a whole.
''' </summary>
Public Class VentSimModel

    ''' <summary>
    ''' Index of the first node of the network; node indices run from here to NumberOfNodes.
    ''' </summary>
    Public Shared FirstNodeIndex As Integer = 1

    ''' <summary>
    ''' The highest node index of the network.
    ''' </summary>
    Public Shared NumberOfNodes As Integer

    ''' <summary>
    ''' The model's file: the one it was read from, or the name Levels' Save gave it; "" while it
    ''' has none.
    ''' </summary>
    Public Property Path As String = ""

End Class
