' Holds one moist-air state: dry bulb, wet bulb and barometric pressure, plus derived figures
' cached in fields. The three-argument constructor and updateAllProperties fill those caches, and
' setting wetBulb or dryBulb reruns updateAllProperties. Setting bPressure, S or TWL changes only
' that field, setting H also moves both temperatures, and setting Xmoist rewrites the stored
' enthalpy. rh, HWL, Rm, viscous, ka and kw are computed afresh on every read.
Partial Public Structure TypeAirPyschro
    ''' <summary>
    ''' resetPyschro sets these to 0, True, AO_ENTHALPYFORMOISTURE and False; no other member here
    ''' assigns them.
    ''' </summary>
    Public flag As Integer
    Public surfaceFlag As Boolean
    Public FlagBalanceOK As Boolean
    Public FlagHeatOK As HeatSimResult
    ''' <summary>  Dry Bulb Temperature </summary>
    Private _Tdb As Double
    ''' <summary>  Wet Bulb Temperature </summary>
    Private _Twb As Double
    ''' <summary>  Barometric Pressure </summary>
    Private _P As Double
    Private _dewPoint As Double
    Private _H As Double
    Private _E As Double
    Private _S As Double
    Private _kS As Double
    Private _kH As Double
    Private _K As Double
    ''' <summary>  Latent </summary>
    Private _L As Double
    Private _TWL As Double
    ''' <summary>  Moisture content </summary>
    Private _X As Double
    ''' <summary> The amount of energy that could be </summary>
    Public _pApparent As Double
    ''' <summary> The actual energy saved in this airway </summary>
    Public _pActual As Double
    'Sub and Functions  
    ''' <summary>  Called after ANY calcuation of the Funcions updateAirState </summary>
    Public Sub updateAllProperties()
        ' This _H is replaced by the Xmoist assignment below, whose setter stores EnthalpyWB plus
        ' moisture times eSdb.
        _H = EnthalpyWB(_Twb, _Tdb, _P)
        _dewPoint = DewPointWB(_Twb, _Tdb, _P)

        ' MoistureFromRH divides rh by 100 and scales the saturation pressure at the dry bulb, so
        ' an rh of 50 gives half the saturation vapour pressure.
        Xmoist = MoistureFromRH(rh, _P)

        _S = SpecificEntropyWB(_Twb, _Tdb, _P)
        _kS = SpecificEntropy_kJ(_Twb, _Tdb, _P)
        _E = VapourPressureWB(_Twb, _Tdb, _P)
        _kH = EnthalpyWB_kJ(_Twb, _Tdb, _P)
        _K = WetDensityWB(_Twb, _Tdb, _P)
        _TWL = _K * HWL

    End Sub
    ''' <summary>
    ''' Takes the wet bulb first and the dry bulb second; the ten-argument constructor in the
    ''' Humidity part calls this one, then adjusts latent and moisture.
    ''' </summary>
    Public Sub New(ByVal airWB As Double, ByVal airDB As Double, ByVal airP As Double)
        _Tdb = airDB
        _Twb = airWB
        _P = airP
        _dewPoint = DewPointWB(_Twb, _Tdb, airP)

        _H = EnthalpyWB(_Twb, _Tdb, airP)
        _S = SpecificEntropyWB(_Twb, _Tdb, airP)
        _kS = SpecificEntropy_kJ(_Twb, _Tdb, airP)
        _E = VapourPressureWB(_Twb, _Tdb, airP)
        _kH = EnthalpyWB_kJ(_Twb, _Tdb, airP)
        _K = WetDensityWB(_Twb, _Tdb, airP)
        _TWL = _K * HWL

        Xmoist = MoistureFromRH(rh, airP)

    End Sub
    ''' <summary>
    ''' Touches only the flags and the two power figures and leaves the air state as it was;
    ''' pApparent and pActual read -1 until other code assigns the public fields.
    ''' </summary>
    Public Sub resetPyschro()
        flag = 0
        FlagBalanceOK = True
        FlagHeatOK = HeatSimResult.AO_ENTHALPYFORMOISTURE
        surfaceFlag = False

        _pApparent = -1
        _pActual = -1
    End Sub
    ''' <summary>
    ''' TWL is the stored field, not recomputed here; for velocity 2 and a TWL of 150 the result is
    ''' 300.
    ''' </summary>
    Public ReadOnly Property coolingPowerTWL(ByVal velocity As Double) As Double
        Get
            Return velocity * TWL
        End Get
    End Property
    Public ReadOnly Property coolingPowerACP(ByVal velocity As Double) As Double
        Get
            Return velocity * HWL
        End Get
    End Property
    Public Function EffectiveT(ByVal Velocity As Double) As Single
        ' At zero velocity this returns the wet bulb itself; for wet bulb 25 and velocity 4, 35 -
        ' (10 + 12.8) / 1.32 gives about 17.7, narrowed to Single.
        Return 35 - (35 - wetBulb + 6.4 * Math.Sqrt(Velocity)) / (1 + 0.08 * Velocity)
    End Function
    Public Property TWL() As Double
        Get
            Return _TWL
        End Get
        Set(ByVal value As Double)
            _TWL = value
        End Set
    End Property
    ''' <summary>  WetBulb Temperature </summary>
    Public Property wetBulb() As Double
        Get
            Return _Twb
        End Get
        Set(ByVal value As Double)
            _Twb = value
            ' Recomputes every cached figure, so values assigned earlier through S, TWL or Xmoist
            ' are replaced.
            updateAllProperties()
        End Set
    End Property
    Public ReadOnly Property viscous() As Double
        Get
            Return ViscosityDBTWB(_Tdb + 273, _Twb + 273)
        End Get
    End Property
    Public Property dryBulb() As Double
        Get
            Return _Tdb
        End Get
        Set(ByVal value As Double)
            _Tdb = value
            updateAllProperties()
        End Set
    End Property

    Public Property bPressure() As Double
        Get
            Return _P
        End Get
        Set(ByVal value As Double)
            ' Stores the pressure only; cached figures keep the old pressure until wetBulb or
            ' dryBulb is set or updateAllProperties runs.
            _P = value
        End Set
    End Property

    Public ReadOnly Property eSwb As Double
        Get
            Return _S * _Twb
        End Get
    End Property

    Public ReadOnly Property Xs As Double
        Get
            Return SpecificHumidityFromHWL(eSwb)
        End Get
    End Property

    Public ReadOnly Property eSdb As Double
        Get
            Return _S * _Tdb
        End Get
    End Property

    Public ReadOnly Property HWL As Double
        Get
            ' The same sum the Xmoist setter stores into _H, so H and HWL match until S, a
            ' temperature or the pressure changes.
            Return EnthalpyWB(_Twb, _Tdb, _P) + Xmoist * eSdb
        End Get
    End Property

    Public Property S() As Double
        Get
            Return _S
        End Get
        Set(ByVal value As Double)
            _S = value
        End Set
    End Property
    Public ReadOnly Property kS() As Double
        Get
            Return _kS
        End Get
    End Property
    'Properties
    Public ReadOnly Property kH() As Double
        Get
            Return _kH
        End Get
    End Property
    Public ReadOnly Property e() As Double
        Get
            Return _E
        End Get
    End Property
    Public ReadOnly Property Lw() As Double
        Get
            Return _L
        End Get
    End Property
    Public ReadOnly Property Lh() As Double
        Get
            Return _K
        End Get
    End Property
    '============
    ' Pycho
    Public ReadOnly Property pApparent() As Double
        Get
            Return _pApparent
        End Get
    End Property
    Public ReadOnly Property pActual() As Double
        Get
            Return _pActual
        End Get
    End Property
    Public Property H() As Double
        Get
            Return _H
        End Get
        Set(ByVal value As Double)
            _H = value
            ' rh is read here from the old wet and dry bulbs, before either changes. No recompute
            ' follows, so dew point, entropy, vapour pressure, moisture and TWL keep their
            ' previous values.
            _Tdb = DBFromHWL(value, rh, _P)
            _Twb = WBFromEnthalpy(value, _P)
        End Set
    End Property

    Public ReadOnly Property rh() As Double
        Get
            Return RelativeHumidity_get()
        End Get
    End Property
    Public Property Xmoist() As Double
        Get
            Return _X
        End Get
        Set(ByVal value As Double)
            _X = value
            _H = EnthalpyWB(_Twb, _Tdb, _P) + value * eSdb
        End Set
    End Property
    Public ReadOnly Property Rm() As Double
        Get
            ' Uses specific humidity X/(1+X): a moisture content of 0.01 gives about 0.0099 before
            ' the molar mass lookup.
            Return R_gasGeneral / (Molmass_Moist_Air_(SpecificHumidity_get) * 1000.0)
        End Get
    End Property
    Public ReadOnly Property ka() As Double
        Get
            ' ka and kw run the same formula, ka on the dry bulb and kw on the wet bulb, each
            ' offset by 273.15 to kelvin.
            Return grads(_Tdb + 273.15) / eleven31
        End Get
    End Property
    Public ReadOnly Property kw() As Double
        Get
            Return grads(_Twb + 273.15) / eleven31
        End Get
    End Property
End Structure
