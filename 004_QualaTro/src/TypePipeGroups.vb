''' <summary>
''' Holds one pipe material group as a value type: id, name, description, roughness in millimetres,
''' Manning roughness and density, plus a public Sort field. Sort is the only member that keeps
''' assigned values. The properties return 0 or Nothing regardless of what is set.
''' </summary>
Public Structure TypePipeGroups
    Private _id As Integer
    Private _name As String
    Private _description As String
    Private _roughnessMm As Single
    Private _manningRoughness As Single
    ''' <summary>
    ''' A public Single field, so ordering groups by it compares floating-point values; it defaults
    ''' to 0.
    ''' </summary>
    Public Sort As Single
    Private _density As Single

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
    Public Property Description As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    Public Property Roughness_mm As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property manningRoughness As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property density As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
End Structure
