''' <summary>
''' Pairs display text with an integer value, plus spare tag, data and tooltip fields. ToString
''' returns text, so list controls show the text. Compare returns 0 for every pair, so any sort
''' using it treats all items as equal.
''' </summary>
Public Structure TypeComboPair     'key-value pair + XML serialisable
Implements IComparer(Of TypeComboPair)

    Public text As String
    Public value As Integer
    Public tag As Integer       ' storage for processed data
    Public data As Single       ' storage for raw data
    Public toolTip As String
    Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer Implements IComparer(Of TypeComboPair).Compare
        Return 0
    End Function

    Public Sub New(t As String, v As Integer, Optional ToolTipText As String = "", Optional d As Single = 0)
        text = t
        value = v
        tag = 0
        data = d
        toolTip = ToolTipText
    End Sub

    Public Overrides Function ToString() As String
        Return text
    End Function

End Structure
