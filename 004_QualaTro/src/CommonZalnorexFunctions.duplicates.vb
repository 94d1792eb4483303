''' <summary>
''' Groups a distance, an integer index and a TypeFuseEnd value.
''' </summary>
Public Structure TypeFuseIndex
    Dim distance As Double
    Dim index As Integer
    Dim nodePosition As TypeFuseEnd
    Sub New(ByVal dist As Double, ByVal ind As Integer, ByVal enter As TypeFuseEnd)

    End Sub
End Structure
