''' <summary>
''' Groups a fan type name with a list of its variations held as untyped objects; ContainsFan and
''' Compare both return 0, and ToString returns Nothing.
''' </summary>
Public Structure TypeFanList
    Implements IComparer(Of TypeFanList)

    Public FanType As String
    Public FanVariations As List(Of Object)


    Public Function ContainsFan(index As Integer) As Integer
        Return 0
    End Function

    Public Function Compare(x As TypeFanList, y As TypeFanList) As Integer Implements System.Collections.Generic.IComparer(Of Ventsim.TypeFanList).Compare
        Return 0
    End Function

    Public Overrides Function ToString() As String
        Return Nothing

    End Function

End Structure
