' Manages a gas mixture as an array of TypeGasMix entries plus a total, with a psychrometric
' companion object, fixed-concentration handling and arithmetic over whole mixtures. It is set up
' for two serializers: BinaryFormatter through Serializable, and ZeroFormatter, which writes only
' the Index-attributed members (Total as 0, GasMix as 1) and skips the members marked
' IgnoreFormat. Mixtures can be scaled with * and /, combined with Add and Subtract, and copied
' with CopyTo or Copy. The component methods take a gas name with a volume, and the mass-based
' ones also take pressure and temperature.
Imports ZeroFormatter
Imports System.Runtime.Serialization.Formatters.Binary
Imports QualaTro.AirExplosion

<System.Serializable()> <ZeroFormattable()> Public Class TypeGasManager
    ''' <summary>
    ''' Backing array for GasMix; ZeroFormatter reaches the mix only through that Overridable
    ''' property, since it serializes virtual properties rather than fields.
    ''' </summary>
    Private _Mix() As TypeGasMix
    ''' <summary>
    ''' IgnoreFormat keeps this out of ZeroFormatter output, but BinaryFormatter still writes it
    ''' because it is not marked NonSerialized.
    ''' </summary>
    <IgnoreFormat> Public psychro As TypeAirPyschro
    Private _Total As Double
    Private fixed As Boolean
    Private Sub CalculateTotal()
    End Sub

    Private Sub ConcentrationGuard()
    End Sub
    ''' <summary>
    ''' Overridable is what ZeroFormatter needs to handle the property; the Protected setter means
    ''' outside code can read the array but not replace it.
    ''' </summary>
    <Index(1)>
    Public Overridable Property GasMix As TypeGasMix()
        Get
        End Get
        Protected Set(value As TypeGasMix())
        End Set
    End Property
    ''' <summary>
    ''' Index 0 puts Total first in the ZeroFormatter layout; changing either index number makes
    ''' data already written in that format read back into the wrong members.
    ''' </summary>
    <Index(0)>
    Public Overridable Property Total As Double
        Get
        End Get
        Set(value As Double)
        End Set
    End Property
    Public Function sootVisibility() As Single
    End Function

    Public Sub CopyTo(ByVal dest As TypeGasManager)
    End Sub
    Public Function Copy() As TypeGasManager
    End Function
    Public Function CountSources(Optional all As Boolean = False) As Integer
    End Function
    Public Sub SetFixedConcentration(i As Integer, value As Double)
    End Sub
    ''' <summary>
    ''' Default property, so callers write mix(i) to read or set a concentration by index;
    ''' IgnoreFormat leaves it out of ZeroFormatter output.
    ''' </summary>
    <IgnoreFormat> Default Public Property Concentration(i As Integer) As Double

        Get
        End Get
        Set(value As Double)
        End Set
    End Property
    Public Sub ApplyConcentrations(applyMix As TypeGasManager)
    End Sub
    Public Sub ApplyFixedConcentrations(applyMix As TypeGasManager, Optional resetOthers As Boolean = False)
    End Sub
    Public Function Variance(a() As TypeGasMix) As Double
    End Function
    ''' <summary>
    ''' The amount argument defaults to 0 when a caller passes only the source mixture.
    ''' </summary>
    Public Sub SetGasConcentrations(ByVal applyMix As TypeGasManager, Optional ByVal amount As Double = 0)
    End Sub
    ''' <summary>
    ''' This overload takes a raw TypeGasMix array instead of another manager.
    ''' </summary>
    Public Sub SetGasConcentrations(applyMix() As TypeGasMix)
    End Sub
    Public Sub BalanceConcentrations()
    End Sub
    Public Sub SetStandardGas(ByVal eraseAll As Boolean)
    End Sub
    ''' <summary>
    ''' Overload of the one above that also takes an initial volume.
    ''' </summary>
    Public Sub SetStandardGas(ByVal initialVolume As Double, ByVal eraseAll As Boolean)
    End Sub
    Public Sub New(ByVal standardGas As Boolean, Optional ByVal volume As Double = 0)
    End Sub
    Public Sub New(ByVal baseGas() As TypeGasMix, Optional ByVal volume As Double = 0)
    End Sub
    Public Sub New()
    End Sub
    Public Sub ResetToZero()
    End Sub
    Public Sub Reset(ByVal wipeFixedGases As Boolean)
    End Sub
    Public Sub ResetFixed()
    End Sub
    Public Sub ClearGases()
    End Sub
    Public Sub BlankGases()
    End Sub
    Public Function GetDensityOfMix() As Double
    End Function
    Public Function IsStandardGas() As Boolean
        Return True
    End Function
    Public Function IsFixedGas() As Boolean
        Return True
    End Function
    Public Function GetString(ByVal gasType As Integer, Optional ByVal ext As Boolean = False) As String
    End Function
    Public Property ConcentrationAdjustDecimal(ByVal GasType As Integer) As Double
        Get
        End Get
        Set(ByVal value As Double)
        End Set
    End Property
    Public Sub AdjustTime(ByVal gasAdd As TypeGasManager, ByVal cellTimeAdjusted As Double)
    End Sub
    Public Function ReturnO2CH4Explosibility() As dataValue
    End Function
    Public Sub Multiply(ByVal b As Double)
    End Sub
    ''' <summary>
    ''' Shared operators let expressions such as mix * 2 or mix / n be written directly on managers;
    ''' Multiply is the instance Sub form taking the same kind of factor.
    ''' </summary>
    Public Shared Operator *(ByVal a As TypeGasManager, ByVal b As Double) As TypeGasManager
    End Operator
    Public Shared Operator /(ByVal a As TypeGasManager, ByVal b As Double) As TypeGasManager
    End Operator
    Public Sub Add(ByVal b As TypeGasManager)
    End Sub
    ''' <summary>
    ''' Add and Subtract each come in a one-argument form that works with the current instance and a
    ''' two-argument form that takes both operands.
    ''' </summary>
    Public Sub Add(ByVal a As TypeGasManager, ByVal b As TypeGasManager)
    End Sub

    Public Sub Subtract(ByVal a As TypeGasManager, ByVal b As TypeGasManager)
    End Sub
    Public Sub Subtract(ByVal b As TypeGasManager)
    End Sub
    ''' <summary>
    ''' Visual Basic requires = and &lt;&gt; to be declared as a pair, so removing one forces
    ''' removing the other.
    ''' </summary>
    Public Shared Operator =(ByVal a As TypeGasManager, ByVal b As TypeGasManager) As Boolean
        Return True
    End Operator
    Public Shared Operator <>(ByVal a As TypeGasManager, ByVal b As TypeGasManager) As Boolean
        Return True
    End Operator
    ''' <summary>
    ''' Overloading Like lets callers write a Like b between two managers; Visual Basic otherwise
    ''' uses Like only for string pattern matching.
    ''' </summary>
    Public Shared Operator Like(ByVal a As TypeGasManager, ByVal b As TypeGasManager) As Boolean
        Return True
    End Operator
    Public Function VolumeFlowOfComponent(gasType As gasNames, quantity As Double) As Double
    End Function
    Public Function MassFlowOfComponent(gasType As gasNames, volume As Double, pressure As Double, temperature As Double) As Double
    End Function
    ''' <summary>
    ''' Takes a mass to add for one named component together with the volume, pressure and
    ''' temperature of the mixture.
    ''' </summary>
    Public Sub AddMassFlowOfComponent(addedMass As Double, gasType As gasNames, volume As Double, pressure As Double, temperature As Double)
    End Sub
    Public Function PartialVolumeOfComponent(gasType As gasNames, volume As Double) As Double
    End Function
    Public Sub SetConcentrationFromMass(gasType As gasNames, newMass As Double, volume As Double, pressure As Double, temperature As Double)
    End Sub
End Class
