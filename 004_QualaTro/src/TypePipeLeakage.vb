''' <summary>
''' Pairs a leakage figure with an id and a name as a value type. Each property reads as 0 or
''' Nothing and ignores assigned values, because no member here writes the private fields.
''' </summary>
Public Structure TypePipeLeakage
    Private _id As Integer
    Private _name As String
    Private _leakage As Single

    Public Property ID As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
    Public Property Name As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    Public Property leakage As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
End Structure
