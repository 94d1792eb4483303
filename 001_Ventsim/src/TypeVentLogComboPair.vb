Option Explicit On
''' <summary>
''' Small structure for storing the combo boxes on the strings.
''' </summary>
Public Structure TypeVentLogComboPair
    Public text As String
    Public units As String
    Public value As Integer
    Public upper As Single
    Public lower As Single
    ''' <summary>
    ''' Lower comes before upper in the arguments; only text is shown when the item is listed.
    ''' </summary>
    Public Sub New(ByVal v As Integer, ByVal t As String, ByVal u As String, ByVal Lo As Single, ByVal Up As Single)
        value = v
        text = t
        lower = Lo
        upper = Up
        units = u
    End Sub
    Overrides Function toString() As String
        Return text
    End Function
End Structure
