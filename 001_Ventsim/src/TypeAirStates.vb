Imports Ventsim.PublicEnums
Imports SharpDX

''' <summary>
''' Value type: setting wetDensity or dryDensity on a copy taken from an array or property leaves
''' the original unchanged.
''' </summary>
<Serializable> Public Structure TypeAirStates
    ''' <summary>
    ''' Backing store for wetDensity. It is read and written only through that property, and it is
    ''' zero until the property is set on this instance.
    ''' </summary>
    Private _wetDensity As Double
    ''' <summary>
    ''' Backing store for dryDensity. It is read and written only through that property, and it is
    ''' zero until the property is set on this instance.
    ''' </summary>
    Private _dryDensity As Double

    Sub ResetFlywheel()
    End Sub
    Function S() As Double
        Return 0
    End Function
    Function M() As Double
        Return 0
    End Function
    Public WriteOnly Property allWetbulb As Double
        Set(value As Double)
        End Set
    End Property
    Public WriteOnly Property allDrybulb As Double
        Set(value As Double)
        End Set
    End Property
    Public WriteOnly Property pressure As Double
        Set(value As Double)
        End Set
    End Property
    ''' <summary>
    ''' Plain pass-through with no validation or conversion. A value set here is returned unchanged
    ''' by the next read of the same instance.
    ''' </summary>
    Public Property wetDensity As Double
        Get
            Return _wetDensity
        End Get
        Set(value As Double)
            _wetDensity = value
        End Set
    End Property
    ''' <summary>
    ''' Same pass-through pattern as wetDensity. Writing one density never alters the other, so each
    ''' must be set on its own.
    ''' </summary>
    Public Property dryDensity As Double
        Get
            Return _dryDensity
        End Get
        Set(value As Double)
            _dryDensity = value
        End Set
    End Property
    Function DryBulbAverage(Optional ByVal iconpos As Single = 0.5F) As Double
        Return 0
    End Function
    Function WetBulbAverage(Optional ByVal iconpos As Single = 0.5F) As Double
        Return 0
    End Function
    Function ToStringFile(header As Boolean, compareOnly As Boolean) As String
        Return ""
    End Function
End Structure
