Imports System.Xml.Serialization

'=============================================

Public Structure TypeSize
    Private _width As Single
    Private _height As Single
    ''' <summary>  For AS_WIDEBASE ONLY</summary>
    Private _obstruction As Single
    Private _area As Single
    Private storedType As PublicEnums.TypeDriveShape
    Public nodesize As Single
    Private _perimeter As Single

    Public Property width() As Single
        Get
            Return _width
        End Get
        Set(ByVal value As Single)
            _width = value
        End Set
    End Property

    Public Property height() As Single
        Get
            Return _height
        End Get
        Set(ByVal value As Single)
            _height = value
        End Set
    End Property

    Public Property [type]() As PublicEnums.TypeDriveShape
        Get
            Return storedType
        End Get
        Set(ByVal value As PublicEnums.TypeDriveShape)
            storedType = value
        End Set
    End Property

    ''' <summary>
    ''' The area is derived from the shape each time it is read and is never written to the
    ''' stored area field. For a rectangle with width 5 and height 4 this gives 20. For a circle
    ''' only width is used, squared and scaled by AppSettings.CircleToArea, and height is
    ''' ignored.
    ''' </summary>
    Public ReadOnly Property areaCalc() As Single
        Get
            Select Case storedType
                Case PublicEnums.TypeDriveShape.AS_CIRCLE
                    Return circleArea()
                Case PublicEnums.TypeDriveShape.AS_WIDEBASE
                    Return wideBaseArea()
                Case Else
                    Return _height * _width
            End Select
        End Get
    End Property

    Public Property area() As Single
        Get
            Return _area
        End Get
        Set(ByVal value As Single)
            _area = value
        End Set
    End Property

    Public Property obstruction() As Single
        Get
            Return _obstruction
        End Get
        Set(ByVal value As Single)
            _obstruction = value
        End Set
    End Property

    Public Property perimeter() As Single
        Get
            Return _perimeter
        End Get
        Set(ByVal value As Single)
            _perimeter = value
        End Set
    End Property

    Private Function circleArea() As Single
        Return _width * _width * AppSettings.CircleToArea
    End Function

    ''' <summary>
    ''' The result depends on the global AppSettings.pubObstructionMethod, not on this
    ''' structure. For width 5, height 4 and obstruction 0.5: AO_AREA gives 19.5,
    ''' AO_MAXDEPTH_WIDTH gives 17.5, and AO_MAXDEPTH_AREA gives 20 - 0.5*5/4 = 19.375.
    ''' </summary>
    Private Function wideBaseArea() As Single
        Select Case AppSettings.pubObstructionMethod
            Case PublicEnums.TypeObstruction.AO_AREAWIDTH
                Return _height * _width
            Case PublicEnums.TypeObstruction.AO_AREA
                Return _height * _width - _obstruction
            Case PublicEnums.TypeObstruction.AO_MAXDEPTH_WIDTH
                Return _height * _width - _obstruction * _width
            Case PublicEnums.TypeObstruction.AO_MAXDEPTH_AREA
                ' Height must be non-zero here. Single division by zero yields infinity or NaN
                ' rather than throwing.
                Return _height * _width - _obstruction * _width / _height
            Case Else
                Return _height * _width
        End Select
    End Function

    ''' <summary>
    ''' Marshal.SizeOf boxes this value and returns its unmanaged layout size, not its managed
    ''' size.
    ''' </summary>
    Public Function structureSize() As Integer
        Return System.Runtime.InteropServices.Marshal.SizeOf(Me)
    End Function

    ''' <summary>
    ''' This is the header row for the tab-separated output. Its columns must stay in step with
    ''' ToStringV followed by ToStringA.
    ''' </summary>
    Public Function ToStringT() As String
        Return "Width" & vbTab & "Height" & vbTab & "Area" & vbTab & "Obstruction" & vbTab & "Perimeter" & vbTab & "NodeSize"
    End Function

    Public Overrides Function ToString() As String
        Return ToStringV() & vbTab & ToStringA()
    End Function

    Public Function ToStringA() As String
        Return _obstruction & vbTab & _perimeter & vbTab & nodesize
    End Function

    Public Function ToStringV() As String
        Return _width & vbTab & _height & vbTab & _area
    End Function
End Structure

Public Structure TypeHeatSource
    Public heatLinearSensibleW As Single
    Public rLinearkg As Single
    Public sensibleHeatkW As Single
    Public rPointkg As Single
    Public latentHeatkW As Single
    Public heatLinearLatentW As Single
    Public refrigerationkWR As Single
    Public dieselKw As Single
    Public oxidationW As Single
    Public active As Boolean
    Public fixD As Single
    Public fixW As Single
    Public dieselKwLinear As Single
    Public FireFuelBurn As Single
    Public firekW As Single
    Public fireH2O As Single
    Public advance As Single
    Public _dieselEmmision As Single
    Public HeatStepGuess As Integer
    Public Property dieselEmmision() As Single
        Get
            Return _dieselEmmision
        End Get
        Set(ByVal value As Single)
            _dieselEmmision = value
        End Set
    End Property
    'Strings 
    ''' <summary>  Clears everything!</summary>
    Public Sub clear()
        ' Every field except FireFuelBurn is zeroed, and active ends as True rather than
        ' False.
        heatLinearSensibleW = 0
        latentHeatkW = 0
        sensibleHeatkW = 0
        rPointkg = 0
        heatLinearLatentW = 0
        rLinearkg = 0
        refrigerationkWR = 0
        oxidationW = 0
        dieselKw = 0
        active = True
        _dieselEmmision = 0
        firekW = 0
        fireH2O = 0
        advance = 0
        fixD = 0
        fixW = 0
        dieselKwLinear = 0
        HeatStepGuess = 0
    End Sub
    ''' <summary> Add All the Strings together </summary>
    Public Overrides Function ToString() As String
        Return ToStringA()
    End Function
    Public Function ToStringA() As String
        Return rPointkg & vbTab & rLinearkg & vbTab & refrigerationkWR & vbTab & latentHeatkW & vbTab & sensibleHeatkW & vbTab & dieselKw & vbTab & dieselKwLinear & vbTab & FireFuelBurn & vbTab & _
                firekW & vbTab & fireH2O & vbTab & fixD & vbTab & fixW & vbTab & advance & vbTab & dieselEmmision & vbTab & oxidationW
    End Function
    ''' <summary>
    ''' This always returns True, whatever the field values.
    ''' </summary>
    Public Function present() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' This adds raw values of mixed units (kg, kW, W). It includes the two heatLinear fields
    ''' that ToStringA leaves out.
    ''' </summary>
    Public Function sum() As Double
        Return rPointkg + rLinearkg + refrigerationkWR + latentHeatkW + sensibleHeatkW + dieselKw + dieselKwLinear + FireFuelBurn + _
                firekW + fireH2O + fixD + fixW + advance + dieselEmmision + oxidationW + heatLinearSensibleW + heatLinearLatentW
    End Function
End Structure

Public Structure TypeOfHeats
    ''' <summary> in 1000 w </summary>
    Public sensibleW As Double
    ''' <summary>  in kg of water a second </summary>
    Public moistureKg As Double
    ''' <summary> in 1000 W </summary>
    Public latentW As Double
End Structure

Public Structure TypeAirStates
    ''' <summary>  the air at inlet  </summary>
    Public inlet As TypeAirPyschro
    ''' <summary>  the air at outlet  </summary>
    Public outlet As TypeAirPyschro
    ''' <summary>  the Guess in Heat Balancing the joints  </summary>
    Public midIN As TypeAirPyschro
    ''' <summary>  the Guess in Heat Balancing the joints  </summary>
    Public midOUT As TypeAirPyschro
    ''' <summary>  what it should have been if the heat wasn't there, pseudo air pyscho  </summary>
    Public pseudo As TypeAirPyschro
    ''' <summary>
    ''' Only pseudo, outlet and inlet are averaged; midIN and midOUT are excluded.
    ''' </summary>
    Public Function DryBulbAverage() As Double
        Return (pseudo.dryBulb + outlet.dryBulb + inlet.dryBulb) / 3.0
    End Function
    Public Function WetBulbAverage() As Double
        Return (pseudo.wetBulb + outlet.wetBulb + inlet.wetBulb) / 3.0
    End Function
    'Strings
    Public Overrides Function ToString() As String
        ' The order is pseudo, midOUT, midIN, outlet, inlet, the reverse of the field order,
        ' and readers of this text depend on it.
        Return pseudo.ToString & vbTab & midOUT.ToString & vbTab & midIN.ToString & vbTab & outlet.ToString & vbTab & inlet.ToString
    End Function
    Public Function ToStringA() As String
        Return pseudo.wetBulb & vbTab & midOUT.wetBulb & vbTab & midIN.wetBulb & vbTab & outlet.wetBulb & vbTab & inlet.wetBulb
    End Function
    'Properties 
    Public WriteOnly Property allWetbulb() As Double
        Set(ByVal value As Double)
            inlet.wetBulb = value
            outlet.wetBulb = value
            midIN.wetBulb = value
            midOUT.wetBulb = value
            pseudo.wetBulb = value
        End Set
    End Property
    Public WriteOnly Property allDrybulb() As Double
        Set(ByVal value As Double)
            inlet.dryBulb = value
            outlet.dryBulb = value
            midIN.dryBulb = value
            midOUT.dryBulb = value
            pseudo.dryBulb = value
        End Set
    End Property
    ''' <summary>
    ''' Pressure is stored without recalculation in each state. Set it before the temperatures
    ''' so that their setters recompute with the new pressure.
    ''' </summary>
    Public WriteOnly Property pressure() As Double
        Set(ByVal value As Double)
            inlet.bPressure = value
            outlet.bPressure = value
            midIN.bPressure = value
            midOUT.bPressure = value
            pseudo.bPressure = value
        End Set
    End Property
    ''' <summary>
    ''' Every state, pseudo included, gets value / kD / 3 as its wet bulb, and each then
    ''' recomputes its properties. kD must be non-zero.
    ''' </summary>
    Public WriteOnly Property wetDensity() As Double
        Set(ByVal value As Double)
            inlet.wetBulb = value / kD / 3.0
            outlet.wetBulb = value / kD / 3.0
            midIN.wetBulb = value / kD / 3.0
            midOUT.wetBulb = value / kD / 3.0
            pseudo.wetBulb = value / kD / 3.0
        End Set
    End Property
    ''' <summary>
    ''' The getter averages HWL over inlet, midIN, outlet and midOUT, leaving pseudo out. The
    ''' setter instead writes value / kD / 3 into all five dry bulbs, so reading back does not
    ''' return the value set.
    ''' </summary>
    Public Property dryDensity() As Double
        Get
            Return (inlet.HWL + midIN.HWL + outlet.HWL + midOUT.HWL) / 4
        End Get
        Set(ByVal value As Double)
            inlet.dryBulb = value / kD / 3.0
            outlet.dryBulb = value / kD / 3.0
            midIN.dryBulb = value / kD / 3.0
            midOUT.dryBulb = value / kD / 3.0
            pseudo.dryBulb = value / kD / 3.0
        End Set
    End Property
End Structure


Public Structure TypeRockProperties
    'GeoProperites
    Public _ageIn As Double
    Public _ageOut As Double
    Public _kr As Double
    Public _gGrad As Double
    'Thermal
    Public _Cr As Double
    Public _pr As Double
    Public _wf As Double
    'Units
    Public name As String
    Public sortOrder As Integer
    Public VRT1 As Double
    Public VRT2 As Double
    'Strings
    Public Overrides Function ToString() As String
        ' Each field, the last included, is followed by a tab. gStep reads _gGrad.
        Return kr & vbTab & gStep & vbTab & _
            wf & vbTab & pr & vbTab & Cr & vbTab
    End Function
    Public Function ToStringA() As String
        Return ageIn & vbTab & ageOut & vbTab
    End Function
    Public Property pr() As Double
        Get
            Return _pr
        End Get
        Set(ByVal value As Double)
            _pr = value
        End Set
    End Property
    ''' <summary>
    ''' This is kr divided by the product of density and heat capacity. A zero pr or Cr gives
    ''' infinity or NaN in Double arithmetic.
    ''' </summary>
    Public ReadOnly Property alpha() As Double
        Get
            Return _kr / (_pr * _Cr) 'thermal
        End Get
    End Property
    Public Property Cr() As Double
        Get
            Return _Cr
        End Get
        Set(ByVal value As Double)
            _Cr = value
        End Set
    End Property
    Public Property kr() As Double
        Get
            Return _kr
        End Get
        Set(ByVal value As Double)
            _kr = value
        End Set
    End Property
    Public Property ageIn() As Double
        Get
            Return _ageIn
        End Get
        Set(ByVal value As Double)
            _ageIn = value
        End Set
    End Property
    ''' <summary> call after in and out </summary>
    Public Function ageReturnIn() As Double
        ' kr, pr and Cr must be set as well as the age, since alpha divides by pr * Cr. For
        ' age 1 and alpha 1e-6: 0.454 * sqrt(0.01) = 0.0454.
        Return 0.454 * Math.Sqrt(10000 * _ageIn * alpha)
    End Function
    ''' <summary> call after in and out </summary>
    Public Function ageReturnOut() As Double
        Return 0.454 * Math.Sqrt(10000 * _ageOut * alpha)
    End Function
    Public Property ageOut() As Double
        Get
            Return _ageOut
        End Get
        Set(ByVal value As Double)
            _ageOut = value
        End Set
    End Property
    Public Property gStep() As Double
        Get
            Return _gGrad
        End Get
        Set(ByVal value As Double)
            _gGrad = value
        End Set
    End Property
    Public Property wf() As Double
        Get
            Return _wf
        End Get
        Set(ByVal value As Double)
            _wf = value
        End Set
    End Property
End Structure

Public Structure D3Settings
    Public AdapterOrdinal As Integer
    Public DeviceType As SlimDX.Direct3D9.DeviceType
    Public Window As IntPtr
    Public CreationFlags As SlimDX.Direct3D9.CreateFlags
    Public PresentParameters As SlimDX.Direct3D9.PresentParameters
End Structure

Public Structure VBuffer
    Public vertexArray As SlimDX.Direct3D9.VertexBuffer
    Public vertexNumber As Integer
    Public vertexPointer As Integer
    Public show As Boolean
End Structure

Public Structure CustomVertex
    Public Count As Integer
End Structure

Public Structure WindowViewType
    Public ViewPort As SlimDX.Direct3D9.Viewport
    Private _view As SlimDX.Matrix
    Private _projection As SlimDX.Matrix
    Private _world As SlimDX.Matrix
    Private _worldView As SlimDX.Matrix
    Public Property view() As SlimDX.Matrix
        Get
            Return _view
        End Get
        Set(ByVal value As SlimDX.Matrix)
            _view = value
        End Set
    End Property
    Public Property world() As SlimDX.Matrix
        Get
            Return _world
        End Get
        Set(ByVal value As SlimDX.Matrix)
            _world = value
        End Set
    End Property
    Public Property projection() As SlimDX.Matrix
        Get
            Return _projection
        End Get
        Set(ByVal value As SlimDX.Matrix)
            _projection = value
        End Set
    End Property
    ''' <summary>
    ''' The result is recomputed on every call, and _worldView holds only the last product. The
    ''' operand order matters because matrix multiplication is not commutative.
    ''' </summary>
    Public Function worldView() As SlimDX.Matrix
        SlimDX.Matrix.Multiply(view, world, _worldView)
        Return _worldView
    End Function
End Structure

''' <summary>
''' Display values are computed as SI * _multiplier + _adder, except when the unit's measure
''' setting is "Default" or alwaysMetric is set, in which case the value passes through
''' unchanged.
''' </summary>
Public Structure TypeUnits

    'Hidden 
    Private _sIUnit As String
    Private _bIUnit As String
    'Shown Units 
    Public name As String
    Public numberFormat As String
    'Humans change these to some how "Enter or Extract " into Values that Computer Understand 
    'Unit Multipilers 
    'Ventsim (=SIForm*_multiplier + _adder) 
    Private _metricConvert As String
    Private _britConvert As String
    Private _imperialConvert As String
    Private _unitHuman As String
    Public _multiplier As Single
    Public _adder As Single
    Public _decimalSI As Integer
    Public _decimalBI As Integer
    Public alwaysMetric As Boolean
    Public symbolInFront As Boolean

    Public Sub New(ByVal unitName As String, ByVal SI As String, ByVal BI As String, ByVal Convert As Single, ByVal addition As Single, ByVal decimalSI As Integer, ByVal decimalBI As Integer, Optional ByVal unitInFront As Boolean = False)
        _sIUnit = SI
        _bIUnit = BI
        name = unitName
        alwaysMetric = False

        _unitHuman = BI

        _metricConvert = SI
        _britConvert = BI
        _imperialConvert = BI

        _multiplier = Convert
        _adder = addition
        _decimalSI = decimalSI
        _decimalBI = decimalBI
        SIUnit = _sIUnit
        symbolInFront = unitInFront
        ' This default format uses the larger of the two decimal counts, so it suits either
        ' system.
        numberFormat = CreateNumberFormat(Math.Max(decimalBI, decimalSI))

    End Sub

    Public Property SIUnit() As String
        Get
            Return _sIUnit
        End Get
        Set(ByVal Value As String)
            _sIUnit = Value
        End Set
    End Property

    Public Property BIUnit() As String
        Get
            Return _bIUnit
        End Get
        Set(ByVal Value As String)
            _bIUnit = Value
        End Set
    End Property

    ''' <summary>
    ''' A unit uses its SI symbol when its own measure setting is "Default" or when it is
    ''' alwaysMetric.
    ''' </summary>
    Public Function units() As String
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then
            Return _sIUnit
        Else
            Return _bIUnit
        End If
    End Function

    'Return the Decimals for this one
    Public ReadOnly Property Decimals(Optional ByVal offsetAccuracy As Integer = -1) As String
        Get
            ' An offset of -1 is the marker for "no offset", so a real offset of -1 cannot be
            ' asked for. Other offsets are added to the chosen decimals and clamped to 0..13.
            ' For example, _decimalSI 2 with offset 3 gives 5, and with offset 20 gives 13.
            If offsetAccuracy = -1 Then
                If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then
                    Return CreateNumberFormat(_decimalSI)
                Else
                    'for FPS
                    Return CreateNumberFormat(_decimalBI)
                End If
            Else
                If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then
                    Return CreateNumberFormat(Math.Max(0, Math.Min(13, _decimalSI + offsetAccuracy)))
                Else
                    'for FPS
                    Return CreateNumberFormat(Math.Max(0, Math.Min(13, _decimalBI + offsetAccuracy)))
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' This checks the global "Units" setting rather than this unit's own name. When that
    ''' setting is not Default, it still returns 1 if enter() sees this unit as Default or
    ''' alwaysMetric. Otherwise the adder is included too: with _multiplier 1.8 and _adder 32
    ''' this gives 33.8, not 1.8.
    ''' </summary>
    Public ReadOnly Property ActualMultiplier() As Single
        Get
            Dim xx As Single
            If AppSettings.CurrentMeasureUnit("Units") = "Default" Then
                xx = 1.0!
            Else
                xx = enter(1.0!)
            End If
            Return xx
        End Get
    End Property

    Public ReadOnly Property unitsTrimmed() As String
        Get
            Return RemoveAfter(units, "/")
        End Get
    End Property

    ''' <summary> returns text in current units</summary>
    Public Function extractB(ByVal base As Single, Optional ByVal extension As Boolean = False) As dataValue
        ' VB's IIf is an ordinary function, so both extractExt and unitsTrimmed are evaluated
        ' on every call.
        Return New dataValue(name, extract(base).ToString(Decimals.ToString) & " " & IIf(extension, extractExt(), unitsTrimmed))
    End Function
    ''' <summary> returns text in current units</summary>
    Public Function extractB(ByVal base As Double, Optional ByVal extension As Boolean = False) As dataValue
        Return New dataValue(name, extract(base).ToString(Decimals.ToString) & " " & IIf(extension, extractExt(), unitsTrimmed))
    End Function

    ''' <summary> Converts from SIunit to what user wants to see</summary>
    '''<param name="base"> The Ventsim Values  </param>
    Public Function extract(ByVal base As Single) As Single
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then
            Return base
        End If
        Return base * _multiplier + _adder
    End Function
    ''' <summary> Converts from SIunit to what user wants to see</summary>
    '''<param name="base"> The Ventsim Values  </param>
    Public Function extract(ByVal base As Integer) As Integer
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then
            Return base
        End If
        ' CInt rounds halves to even, so a converted 2.5 becomes 2.
        Return CInt(base * _multiplier + _adder)
    End Function
    ''' <summary> Converts from SIunit to what user wants to see</summary>
    '''<param name="base"> The Ventsim Values  </param>
    Public Function extractD(ByVal base As Decimal, Optional ByVal digits As Integer = 8) As Decimal
        ' As with extract, only the Default or alwaysMetric branch is rounded.
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then
            Return base.RoundOff(digits)
        End If
        Return CType(base * CDec(_multiplier) + CDec(_adder), Decimal)
    End Function
    ''' <summary> Converts from SIunit to what user wants to see</summary>
    '''<param name="base"> The Ventsim Values  </param>
    Public Function extract(ByVal base As Double, Optional ByVal digits As Integer = 4) As Single
        ' Only the pass-through branch rounds to the given number of digits. A converted value
        ' comes back unrounded and narrowed to Single.
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then
            Return CType(base, Single).RoundOff(digits)
        End If
        Return base * _multiplier + _adder
    End Function
    ''' <summary> Converts from SIunit to what user wants to see</summary>
    '''<param name="base"> The Ventsim Values  </param>
    Public Function extractS(ByVal base As Single, Optional ByVal extension As Boolean = False, Optional ByVal decimals As Integer = -1) As String
        ' A space separates the number from the symbol only when symbolInFront is set. The
        ' symbol itself always follows the number here.
        If decimals = -1 Then
            Return extract(base).ToString(Me.Decimals) & IIf(symbolInFront, " ", vbNullString) & IIf(extension, extractExt(), unitsTrimmed)
        Else
            Return extract(base).ToString(CreateNumberFormat(decimals)) & IIf(symbolInFront, " ", vbNullString) & IIf(extension, extractExt(), unitsTrimmed)
        End If
    End Function
    ''' <summary> Converts from SIunit to what user wants to see</summary>
    '''<param name="base"> The Ventsim Values  </param>
    Public Function extractS(ByVal base As Decimal, Optional ByVal extension As Boolean = False, Optional ByVal decimals As Integer = -1) As String
        ' The value is rounded to two places beyond the shown decimals before formatting. With
        ' no decimals given, _decimalSI + 2 is used even in the imperial display.
        If decimals = -1 Then
            Return extractD(base).RoundOff(_decimalSI + 2).ToString(Me.Decimals) & IIf(symbolInFront, " ", vbNullString) & IIf(extension, extractExt(), unitsTrimmed)
        Else
            Return extractD(base).RoundOff(decimals + 2).ToString(CreateNumberFormat(decimals)) & IIf(symbolInFront, " ", vbNullString) & IIf(extension, extractExt(), unitsTrimmed)
        End If
    End Function
    ''' <summary> Converts from SIunit to what user wants to see</summary>
    '''<param name="base"> The Ventsim Values  </param>
    Public Function extractS(ByVal index As Integer, ByVal base As Single) As String
        ' Index 0 uses the SI decimals and every other index uses the BI decimals, with index
        ' 10 alone skipping the global offset. The value conversion still follows this unit's
        ' current setting, whatever the index.
        If index = 0 Then
            Return extract(base).ToString(CreateNumberFormat(Math.Max(0, Math.Min(13, _decimalSI + AppSettings.offsetSIBIDecimalPlaces)))) & " " & units(index)
        ElseIf index = 10 Then
            Return extract(base).ToString(CreateNumberFormat(_decimalSI)) & " " & units(index)
        Else
            Return extract(base).ToString(CreateNumberFormat(Math.Max(0, Math.Min(13, _decimalBI + AppSettings.offsetSIBIDecimalPlaces)))) & " " & units(index)
        End If
    End Function
    ''' <summary> Converts from SIunit to what user wants to see</summary>
    '''<param name="base"> The Ventsim Values  </param>
    Public Function extractS(ByVal base As Double, Optional ByVal extension As Boolean = False) As String
        ' The digits argument only has an effect in the pass-through branch of extract.
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then
            Return extract(base, digits:=_decimalSI).ToString(Decimals) & IIf(symbolInFront, " ", vbNullString) & IIf(extension, extractExt(), unitsTrimmed)
        Else
            Return extract(base, digits:=_decimalBI).ToString(Decimals) & IIf(symbolInFront, " ", vbNullString) & IIf(extension, extractExt(), unitsTrimmed)
        End If
    End Function

    ''' <summary> Converts from what user enters to SIunit  </summary>
    '''<param name="base"> What the user types in </param>
    Public Function enter(ByVal base As Single) As Single
        ' This applies the same base * _multiplier + _adder as extract. For example,
        ' _multiplier 1.8 and _adder 32 turn 20 into 68 in both directions.
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then Return base
        Return CType(base * _multiplier + _adder, Single)
    End Function
    ''' <summary> Converts from what user enters to SIunit  </summary>
    '''<param name="base"> What the user types in </param>
    Public Function enter(ByVal base As Integer) As Integer
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then Return base
        ' The conversion is done in Single and then rounded to the nearest integer, with
        ' halves going to even.
        Return CType(base * _multiplier + _adder, Integer)
    End Function
    ''' <summary> Converts from what user enters to SIunit  </summary>
    '''<param name="base"> What the user types in </param>
    Public Function enter(ByVal base As vectordbl3) As vectordbl3
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then Return base
        ' The adder is added to every component, not only to the vector as a whole.
        Return New vectordbl3(base.x * _multiplier + _adder, base.y * _multiplier + _adder, base.z * _multiplier + _adder)
    End Function
    ''' <summary> Converts from what user enters to SIunit  </summary>
    '''<param name="base"> What the user types in </param>
    Public Function enter(ByVal base As SlimDX.Vector3) As SlimDX.Vector3
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then Return base
        Return New SlimDX.Vector3(CType(base.X * _multiplier + _adder, Single), CType(base.Y * _multiplier + _adder, Single), CType(base.Z * _multiplier + _adder, Single))
    End Function
    ''' <summary> Converts from what user enters to SIunit  </summary>
    ''' <param name="base"> What the user types in (datatype is STRING)</param>
    Public Function enter(ByVal base As String) As Single
        ' The conversion from String uses the current culture, and non-numeric text throws
        ' InvalidCastException.
        If AppSettings.CurrentMeasureUnit(name) = "Default" OrElse alwaysMetric Then Return CType(base, Single)
        Return (CType(base, Double) * _multiplier) + _adder
    End Function
    ''' <summary> Converts from what user enters to SIunit  </summary>
    '''<param name="base"> What the user types in (datatype is STRING)</param>
    Public Function enterDec(ByVal base As String) As Decimal
        ' Only the measure setting is tested here; alwaysMetric is not consulted. An
        ' alwaysMetric unit is still multiplied and offset when its setting is not Default.
        If AppSettings.CurrentMeasureUnit(name) = "Default" Then Return CType(base, Decimal)
        Return (CType(base, Decimal) * CDec(_multiplier)) + CDec(_adder)
    End Function
    ''' <summary> Converts from what user enters to SIunit  (datatype is STRING) </summary>
    ''' <param name="base"> What the user types in </param>
    Public Function enter(ByVal index As Integer, ByVal base As String) As Single
        ' Index 10 parses the text without conversion; 0 and every other index convert.
        If index = 0 Then
            Return enter(base)
        ElseIf index = 10 Then
            Return CType(base, Single)
        Else
            Return enter(base)
        End If
    End Function

    'Select the correct units for If the metric Checkbox is checked
    Public Function units(ByVal index As Integer) As String
        ' Every index currently returns the same trimmed symbol.
        If index = 0 Then
            'Return unitsTrimmed so that BIundits stay there
            Return unitsTrimmed
        ElseIf index = 10 Then
            Return unitsTrimmed
        Else
            'Return unitsTrimmed so that BIundits stay there
            Return unitsTrimmed
        End If
    End Function

    ''' <summary>
    ''' This returns nothing when the symbol goes in front, "%" for brightness, and "/m" for
    ''' every other unit.
    ''' </summary>
    Public Function extractExt() As String
        If symbolInFront Then
            Return vbNullString
        End If
        If name = UnitNames.brightness Then
            Return "%"
        End If
        Return "/m"
    End Function
    Public Function enterDecQuick(ByVal base As String) As Decimal
        ' There is no unit conversion here, and non-numeric text throws InvalidCastException.
        Return CType(base, Decimal)
    End Function
End Structure
