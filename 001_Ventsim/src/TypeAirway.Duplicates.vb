Public Structure CustomVertex
    Public Count As Integer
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
