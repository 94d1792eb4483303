''' <summary>
''' Describes one pipe attribute as a value type, with forward and reverse value pairs, a strength
''' in kPa, a sort order, an icon and a linear flag. Only the public mergeIndex field keeps what is
''' written to it. The properties return fixed results (Nothing for the strings, 0 for the numbers,
''' True for linear) whatever is assigned, and IsReversable reports True whatever the value pairs
''' hold.
''' </summary>
Public Structure TypePipeAttribute
    Private _name As String
    Private _comment As String
    Private _value As Single
    Private _value2 As Single
    Private _valueRev As Single
    Private _value2Rev As Single
    Private _strengthkPa As Single
    Private _sortOrder As Single
    Private _icon As Integer
    Private _linear As Boolean

    ''' <summary>
    ''' Starts at 0 in a new instance, and since the structure is copied on assignment, setting it
    ''' on a copy leaves the original unchanged.
    ''' </summary>
    Public mergeIndex As Integer

    Public Property name As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    Public Property comment As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    Public Property value As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property value2 As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property valueRev As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property value2Rev As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property strengthkPa As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property sortOrder As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property icon As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
    ''' <summary>
    ''' Reads as True even on a default instance, whereas the numeric properties read 0.
    ''' </summary>
    Public Property linear As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Returns True for every instance; valueRev and value2Rev are never compared with value and
    ''' value2.
    ''' </summary>
    Public Function IsReversable() As Boolean
        Return True
    End Function
End Structure
