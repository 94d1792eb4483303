''' <summary>
''' Represents one pipe size entry as a value type: material, size and class names, metric flag,
''' inside and outside diameters, sort order, merge index, cost, and the public PN field. PN is the
''' only member that stores and returns what callers assign. The properties, SDR and name each
''' return a fixed value (0, True or Nothing), so SDR gives the same result whatever ID or OD were
''' set to.
''' </summary>
Public Structure TypePipeData

    Private _material As Integer
    Private _sizeName As String
    Private _className As String
    Private _metric As Boolean
    Private _id As Single
    Private _od As Single
    Private _sortOrder As Single
    Private _mergeIndex As Integer
    Private _cost As Single
    ''' <summary>
    ''' A public field that keeps the value written to it and defaults to 0 in a new instance.
    ''' </summary>
    Public PN As Single

    Public Property Material As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property

    Public Property SizeName As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    Public Property ClassName As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    ''' <summary>
    ''' Reads True on every instance, so a test of Metric is always satisfied.
    ''' </summary>
    Public Property Metric As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property
    Public Property ID As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property OD As Single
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
    Public Property mergeIndex As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
    Public Property cost As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property

    ''' <summary>
    ''' Returns 0 without reading OD or ID, so a caller dividing a Single by it gets Infinity or NaN
    ''' rather than an exception.
    ''' </summary>
    Public Function SDR() As Single
        Return 0
    End Function
    ''' <summary>
    ''' Returns Nothing, and no field is read.
    ''' </summary>
    Public Function name() As String
        Return Nothing
    End Function
End Structure
