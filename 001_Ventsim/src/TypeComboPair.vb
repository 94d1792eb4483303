''' <summary>
''' TypeComboPair pairs a text label with an Integer value and tag, a Single datum and a tooltip.
''' TypeComboArray pairs one Single with an array of strings. Each implements IComparer over its own
''' type, and each Compare returns 0, so a sort using either treats all items as equal.
''' </summary>
Public Structure TypeComboPair
    Implements IComparer(Of TypeComboPair)

    Public text As String
    Public value As Integer
    Public tag As Integer
    Public data As Single
    Public toolTip As String

    Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer Implements System.Collections.Generic.IComparer(Of TypeComboPair).Compare
        Return 0
    End Function

    ''' <summary>
    ''' When omitted, ToolTipText defaults to an empty string and d to 0.
    ''' </summary>
    Public Sub New(ByVal t As String, ByVal v As Integer, Optional ByVal ToolTipText As String = "", Optional ByVal d As Single = 0)

    End Sub

    Public Overrides Function ToString() As String
        Return Nothing
    End Function

End Structure

Public Structure TypeComboArray
    Implements IComparer(Of TypeComboArray)

    Public data As Single
    Public text() As String

    Public Function Compare(x As TypeComboArray, y As TypeComboArray) As Integer Implements System.Collections.Generic.IComparer(Of TypeComboArray).Compare
        Return 0
    End Function

    Public Sub New(ByVal _time As Single, ByVal _strings() As String)

    End Sub
End Structure
