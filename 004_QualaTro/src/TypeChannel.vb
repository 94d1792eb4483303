''' <summary>
''' Holds one channel's data as a value type, so assigning it or passing it ByVal copies every
''' field. Callers can set and read back only the public fields: connection flag, channel id, sort
''' order, preset id and shape. Each property and function returns a constant (0, True or Nothing),
''' and each setter leaves its private backing field as it was. The Shared shapeText array is the
''' only state common to all instances.
''' </summary>
Public Structure TypeChannel

    ''' <summary>
    ''' Defaults to False in a new instance, just as channelId, sortOrder and presetId default to 0.
    ''' </summary>
    Public isConnectedToChannel As Boolean
    Public channelId As Integer
    Private _depth As Double
    Private _width As Double
    Private _material As Integer
    Private _smallWidth As Double
    Private _waterDepth As Double
    Private _area As Double
    Private _meshEntering As Integer
    Private _pipeEntering As Integer
    Private _enteringMesh As Integer
    Public sortOrder As Integer
    Public presetId As Integer
    ''' <summary>
    ''' One array is shared by every instance and has 15 entries, indexed 0 to 14. Entries 0 and 11
    ''' to 14 hold names, entries 1 to 10 are empty strings, and an index above 14 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Shared shapeText As String() = {("Egg"), "", "", "", "", "", "", "", "", "", "", "Rectangular", "U Shape", "Trapizoid - Tunnel", "Poly - Gate"}
    Public shape As typeShape

    ''' <summary>
    ''' Returns True for every instance without reading any field.
    ''' </summary>
    Public Function isChannel() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' The getter returns 0 for any stored value, and the setter does not write _depth, so
    ''' assigning 5 and reading back gives 0.
    ''' </summary>
    Public Property depth As Double
        Get
            Return 0
        End Get
        Set(ByVal value As Double)

        End Set
    End Property
    Public Property width As Double
        Get
            Return 0
        End Get
        Set(ByVal value As Double)

        End Set
    End Property
    Public Property Material As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
    Public Property smallWidth As Double
        Get
            Return 0
        End Get
        Set(ByVal value As Double)

        End Set
    End Property
    Public Property waterDepth As Double
        Get
            Return 0
        End Get
        Set(ByVal value As Double)

        End Set
    End Property
    Public Property area As Double
        Get
            Return 0
        End Get
        Set(ByVal value As Double)

        End Set
    End Property
    Public Property meshEntering As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
    Public Property pipeEntering As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property

    Public Property EnteringMesh As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
    ''' <summary>
    ''' Read-only and constant: it gives 0 without reading _area, _width or _depth.
    ''' </summary>
    Public ReadOnly Property AreaFull As Double
        Get
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' Returns Nothing, so a caller that calls a member on the result gets a
    ''' NullReferenceException.
    ''' </summary>
    Public Function name() As String
        Return Nothing
    End Function
End Structure
