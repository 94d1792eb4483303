''' <summary>
''' Carries the figures for one change between two pipe sizes as a value type: name, angle,
''' expansion and contraction K factors, small and big sizes, maximum pressure and cost. The public
''' icon field is the only member that keeps what a caller assigns. Every property reads as a
''' constant (Nothing for name, 0 otherwise), and its setter leaves the matching private field
''' unchanged.
''' </summary>
Public Structure TypeDiameterChange
    Private _name As String
    Private _angle As Single
    Private _kfactorExpansion As Single
    Private _kFactorContraction As Single
    Private _sizeSmall As Single
    Private _sizeBig As Single
    ''' <summary>
    ''' A public field, so unlike the properties it keeps what is assigned, and each copy of the
    ''' structure carries its own icon value.
    ''' </summary>
    Public icon As Integer
    Private _maxPressure As Single
    Private _cost As Single

    Public Property name As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)

        End Set
    End Property
    Public Property angle As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property KfactorExpansion As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property KFactorContraction As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property sizeSmall As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property sizeBig As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property maxPressure As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property
    Public Property cost As Single
        Get
            Return 0
        End Get
        Set(ByVal value As Single)

        End Set
    End Property

End Structure
