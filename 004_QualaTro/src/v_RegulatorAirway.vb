''' <summary>
''' Holds one regulator's settings on an airway: an integer type, a target flow rate, a stored
''' opening and a ramping object. The type decides whether the regulator counts as
''' orifice-equivalent, through a shared helper, and which save format ToStringSave writes. Because
''' this is a structure, assigning it copies the value fields, but Ramping is a class reference, so
''' copies share one ramping object.
''' </summary>
Public Structure v_RegulatorAirway

#Region "Properties"
    Public Property type As Integer

    Public ReadOnly Property IsOrificeEquivalentAutoRegulator As Boolean
        Get
            Return isOrificeEquivalentRegulator(type)
        End Get
    End Property

    Private _pressure As Double
    ''' <summary>
    ''' Backed by _pressure. ToStringSave writes this value as the last number on the save line.
    ''' </summary>
    Public Property TargetFlowRate As Double
        Get
            Return _pressure
        End Get
        Set(value As Double)
            _pressure = value
        End Set
    End Property

    Private _opening As Single

    ''' <summary>
    ''' Groups the ramping state for the opening: a target, a step size, separate opening and
    ''' closing times, the opening saved beforehand and a modified flag. No code in this structure
    ''' reads these values.
    ''' </summary>
    Public Class dynamicRampUpDown
        Private _dynamicTargetOpening As Double
        Public Property dynamicTargetOpening() As Double
            Get
                Return _dynamicTargetOpening
            End Get
            Set(ByVal value As Double)
                _dynamicTargetOpening = value
            End Set
        End Property

        Private _dynamicIncrementOpening As Double
        Public Property dynamicIncrementOpening() As Double
            Get
                Return _dynamicIncrementOpening
            End Get
            Set(ByVal value As Double)
                _dynamicIncrementOpening = value
            End Set
        End Property

        Private _rampUpOpeningTime As Double
        Public Property dynamicRampUpOpeningTime() As Double
            Get
                Return _rampUpOpeningTime
            End Get
            Set(ByVal value As Double)
                _rampUpOpeningTime = value
            End Set
        End Property
        Private _rampUpClosingTime As Double
        Public Property dynamicRampUpClosingTime() As Double
            Get
                Return _rampUpClosingTime
            End Get
            Set(ByVal value As Double)
                _rampUpClosingTime = value
            End Set
        End Property
        Private _savedOpening As Double
        Public Property savedOpening() As Double
            Get
                Return _savedOpening
            End Get
            Set(ByVal value As Double)
                _savedOpening = value
            End Set
        End Property
        Private _modified As Boolean
        Public Property modified() As Boolean
            Get
                Return _modified
            End Get
            Set(ByVal value As Boolean)
                _modified = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Nothing until assigned. Because dynamicRampUpDown is a class, every copy of this structure
    ''' points at the same instance, so a change made through one copy shows in all of them.
    ''' </summary>
    Public Ramping As dynamicRampUpDown


#End Region

    Default Public Property AreaOpening(ByVal airwayArea As Single) As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the calculated opening
    ''' </summary>
    ''' <value>The opening.</value>
    Public Property Opening(Optional force As Boolean = True) As Single
        Get
            Return _opening
        End Get
        Set(value As Single)
            _opening = value
        End Set
    End Property

    Public Function IncrementRamping() As Boolean
        Return True
    End Function

    Public Sub OverrideRamping()
    End Sub

    ''' <summary>
    ''' Resets only type and the target flow rate to zero. The opening and the Ramping object keep
    ''' their values.
    ''' </summary>
    Public Sub Clear()
        type = 0
        TargetFlowRate = 0
    End Sub

    ''' <summary>
    ''' Builds one save line: two spaces, the type as a number, two spaces, then the rate. A rate of
    ''' 12.5 gives "12.5" on any machine. For the Height type, "  fk" follows the rate.
    ''' </summary>
    Public Function ToStringSave(j As Integer) As String

        If type = eVSMFileSave_RegulatorAirways.Height Then
            'UK adds fk attribute as 3rd entry, not required for converted files but nice to have
            Return String.Concat("  ", type, "  ", Me.TargetFlowRate.ToString(System.Globalization.CultureInfo.InvariantCulture), "  fk")

        Else
            ' The number is formatted with the invariant culture, so the decimal separator is always
            ' a point.
            Return String.Concat("  ", type, "  ", Me.TargetFlowRate.ToString(System.Globalization.CultureInfo.InvariantCulture))
        End If


    End Function

    Public ReadOnly Property shockCurveFromVentsimOrificeEquation As List(Of RegulatorPointType)
        Get
            ' Computed again on every read by the shared calculation, which is passed nothing from
            ' this structure.
            Return RegulatorShockPointCalculations.CalculateShockCurveFromVentsimOrificeEquation
        End Get
    End Property

    ''' <summary>
    ''' this is called when the user manually changes the type to a orifice compatible type
    ''' </summary>
    Public Sub ResetOpeningCalculation()
    End Sub

End Structure
