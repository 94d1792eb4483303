''' <summary>
''' The properties over the m_ fields of CommonVariables.
''' </summary>
Partial Public Module CommonVariables

    ''' <summary>
    ''' Vector3 is a structure, so the getter hands back a copy; VB will not let a component be
    ''' assigned through the property, so set a whole new vector instead.
    ''' </summary>
    Public Property CoordSystem As SharpDX.Vector3
        Get
            Return m_CoordSystem
        End Get
        Set(value As SharpDX.Vector3)
            m_CoordSystem = value
        End Set
    End Property

    ''' <summary>
    ''' The value is stored and returned exactly as given, with no range check, so zero or negative
    ''' values reach every reader of this shared module state.
    ''' </summary>
    Public Property AnimationSpeed As Integer
        Get
            Return m_AnimationSpeed
        End Get
        Set(value As Integer)
            m_AnimationSpeed = value
        End Set
    End Property

    ''' <summary>
    ''' Color is a structure, so the module field keeps its own copy of the colour, and every reader
    ''' sees the last value assigned.
    ''' </summary>
    Public Property MibeviaBlue As Color
        Get
            Return m_MibeviaBlue
        End Get
        Set(value As Color)
            m_MibeviaBlue = value
        End Set
    End Property

    ''' <summary>
    ''' NaN and infinities are stored like any other Single, because nothing here tests the value.
    ''' </summary>
    Public Property CursorScaling As Single
        Get
            Return m_CursorScaling
        End Get
        Set(value As Single)
            m_CursorScaling = value
        End Set
    End Property

    Public Property MenuNoFlowR As Boolean
        Get
            Return m_MenuNoFlowR
        End Get
        Set(value As Boolean)
            m_MenuNoFlowR = value
        End Set
    End Property

    Public Property DieselEmmision As Single
        Get
            Return m_DieselEmmision
        End Get
        Set(value As Single)
            m_DieselEmmision = value
        End Set
    End Property

    Public Property NetworkAirDensity As Single
        Get
            Return m_NetworkAirDensity
        End Get
        Set(value As Single)
            m_NetworkAirDensity = value
        End Set
    End Property

    Public Property StandardAirDensity As Single
        Get
            Return m_StandardAirDensity
        End Get
        Set(value As Single)
            m_StandardAirDensity = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only Double among these properties, so it keeps more precision than the
    ''' Single-valued ones.
    ''' </summary>
    Public Property SurfaceRockTemp As Double
        Get
            Return m_SurfaceRockTemp
        End Get
        Set(value As Double)
            m_SurfaceRockTemp = value
        End Set
    End Property

    ''' <summary>
    ''' No bounds check is made here, so any reader that uses this number as an index must check it
    ''' against its own list.
    ''' </summary>
    Public Property GridTypeIndex As Integer
        Get
            Return m_GridTypeIndex
        End Get
        Set(value As Integer)
            m_GridTypeIndex = value
        End Set
    End Property

    Public Property GridNorthIndex As Integer
        Get
            Return m_GridNorthIndex
        End Get
        Set(value As Integer)
            m_GridNorthIndex = value
        End Set
    End Property

    Public Property Truncate As vectordbl3
        Get
            Return m_Truncate
        End Get
        Set(value As vectordbl3)
            m_Truncate = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any value of the enum's underlying type, including values that name no
    ''' member, because nothing here tests the value.
    ''' </summary>
    Public Property UnitType As unitnameEnum
        Get
            Return m_UnitType
        End Get
        Set(value As unitnameEnum)
            m_UnitType = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing and empty text are stored as given, so readers must handle both.
    ''' </summary>
    Public Property GlobalCurrency As String
        Get
            Return m_GlobalCurrency
        End Get
        Set(value As String)
            m_GlobalCurrency = value
        End Set
    End Property

    Public Property HVACModel As Boolean
        Get
            Return m_HVACModel
        End Get
        Set(value As Boolean)
            m_HVACModel = value
        End Set
    End Property

    Public Property TransparencyDimming As Single
        Get
            Return m_TransparencyDimming
        End Get
        Set(value As Single)
            m_TransparencyDimming = value
        End Set
    End Property

    Public Property ClipElevationDistance As Single
        Get
            Return m_ClipElevationDistance
        End Get
        Set(value As Single)
            m_ClipElevationDistance = value
        End Set
    End Property

End Module
