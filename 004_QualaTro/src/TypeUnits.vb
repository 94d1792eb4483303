' Keeps one kind of unit together with a table of conversions between a base value and display
' units, and formats or parses numbers in them. Assigning ConversionSetting picks a slot and
' copies its decimals, multiplier, adder, symbol and name into the cached fields that
' DecimalString, DecimalNumber, StringFormat and ActualMultiplier read. The extract functions turn
' a base value into the display unit as base × multiplier + adder, and the enter functions undo
' that as (value − adder) ÷ multiplier. Both read the selected slot directly, not the cached
' copies. Currency units take decimals and multiplier from slot 2 instead.
Imports System.Globalization

''' <summary>
''' This holds sensor properties, including units and can do conversions on those numbers "Extract" extract from base value to output
''' Enter converts from unit into base value.
''' </summary>
<Serializable>
Public Structure TypeUnits
    Public myID As Integer
    Private _baseSymbol As String
    Private _baseName As String
    ''' <summary>
    ''' Readable name of structure.
    ''' </summary>
    Public name, numberFormat As String
    ''' <summary>
    ''' number of places after dp for units.
    ''' </summary>
    Public _decimals As Integer
    ''' <summary>
    ''' Cached from the selected slot by ConversionSetting; extract and enter ignore these and read
    ''' Conversions, while ActualMultiplier returns the cached multiplier.
    ''' </summary>
    Public _unitSymbol As String
    Public _multiplier As Single
    Public _adder As Single
    Public modified As Boolean
    ''' <summary>
    ''' if True this is always a metric unit set and will not change when converting.
    ''' </summary>
    Public alwaysMetric As Boolean
    Public sensorFriendly As Boolean
    ''' <summary>
    ''' Indexed by ConversionSetting; the overloads that take a uT use that value's number as the
    ''' slot index instead.
    ''' </summary>
    Public Conversions() As UnitConversions
    ''' <summary>
    ''' Units are a currency unit.
    ''' </summary>
    Public _currency As Boolean
    Public costFront As Boolean
    Public costRear As Boolean

    ''' <summary>
    ''' The unit setting
    ''' </summary>
    ''' <remarks></remarks>
    Private _conversionSetting As Integer

    Public mappedName As String

#Region "Constructors"
    ''' <summary>The model's length unit (metres, feet shown in imperial).</summary>
    Public Shared ReadOnly Property Length As TypeUnits
        Get
            ' Without a model unit this gives metres in slot 0 and feet in slot 1 at 3.28084 per
            ' metre, both with 2 decimals, so 10 m becomes 32.8084 ft before rounding.
            Return UnitOf(uT.length, "m", "ft", 3.28084F)
        End Get
    End Property

    ''' <summary>A plain number with no unit.</summary>
    Public Shared ReadOnly Property NoUnits As TypeUnits
        Get
            Return UnitOf(uT.none, "", "", 1)
        End Get
    End Property

    ''' <summary>The model's unit of this kind once the units are set up (uV); before that the unit
    ''' made from the symbols given.</summary>
    Private Shared Function UnitOf(kind As uT, si As String, bi As String, convert As Single) As TypeUnits
        ' uV is used only once it exists and is long enough to hold an entry at this kind's
        ' number; otherwise a new unit is built whose name is the SI symbol.
        If uV IsNot Nothing AndAlso kind < uV.Length Then Return uV(kind)
        Return New TypeUnits(si, si, bi, convert, 0, 2, 2)
    End Function

    Public Function UnitName() As String
        Return _unitSymbol
    End Function

    ''' <summary>
    ''' Fills three slots. Slot 0 is SI with multiplier 1 and adder 0. Slot 1 is BI with Convert and
    ''' addition. Slot 2 holds only 2 decimals, and currency units read it. Slots 0 and 1 take SI
    ''' and BI as their symbols, and _decimals, _multiplier and _adder stay 0 until
    ''' ConversionSetting is assigned.
    ''' </summary>
    Public Sub New(ByVal unitName As String, ByVal SI As String, ByVal BI As String, ByVal Convert As Single, ByVal addition As Single, ByVal decimalSI As Integer, ByVal decimalBI As Integer, Optional ByVal currency As Boolean = False, Optional isSensorFriendly As Boolean = False)
        'Basic sensor unit ==== NO need to do any work here as the value will be the same   
        Me._unitSymbol = unitName
        Me.name = unitName
        Me.alwaysMetric = True
        Me.sensorFriendly = isSensorFriendly
        ' Slot 2 gets only its decimals here, so its name, symbol, multiplier and adder stay at
        ' their defaults, and a currency unit built this way reports an ActualMultiplier of 0.
        ReDim Me.Conversions(0 To 2)
        With Me.Conversions(0)
            .Name = SI
            .unitSymbol = SI
            ._multiplier = 1
            ._adder = 0
            .decimals = decimalSI
        End With
        With Me.Conversions(1)
            .Name = BI
            .unitSymbol = BI
            ._multiplier = Convert
            ._adder = addition
            .decimals = decimalBI
        End With
        With Me.Conversions(2)
            .decimals = 2
        End With
        Me._currency = currency
    End Sub
#End Region

    Public Property ConversionSetting As Integer
        Get
            Return _conversionSetting
        End Get
        Set(ByVal value As Integer)
            _conversionSetting = value
            ' An out-of-range setting falls back to slot 0 and also clears the currency flag, so
            ' assigning 5 to a three-slot unit selects slot 0 and the unit stops being treated as
            ' currency.
            If Me._conversionSetting < 0 Or Me._conversionSetting > Me.Conversions.GetUpperBound(0) Then
                Me._currency = False
                Me._conversionSetting = 0

            End If

            ' Currency units leave the cached fields as they were, because their formatting reads
            ' slot 2.
            If Not Me._currency Then
                ' An empty array has upper bound -1, so the check above has already forced slot 0;
                ' this then makes two default slots, leaving the cached multiplier, adder and
                ' decimals at 0.
                If Me.Conversions.GetLength(0) = 0 Then ReDim Me.Conversions(1)
                Me._decimals = Me.Conversions(Me._conversionSetting).decimals
                Me._multiplier = Me.Conversions(Me._conversionSetting)._multiplier
                Me._adder = Me.Conversions(Me._conversionSetting)._adder
                Me._unitSymbol = Me.Conversions(Me._conversionSetting).unitSymbol
                Me.name = Me.Conversions(Me._conversionSetting).Name
            End If
        End Set
    End Property
    ''' <summary>
    ''' The new slot is appended and selected: a unit holding only the three constructor slots gets
    ''' it at index 3. Because that index is in range, the setting keeps any currency flag.
    ''' </summary>
    Public Sub AddNewConversion(ByVal Conversion As UnitConversions)
        Array.Resize(Me.Conversions, Me.Conversions.GetLength(0) + 1)
        Me.Conversions(Me.Conversions.GetLength(0) - 1) = Conversion
        Me.ConversionSetting = Me.Conversions.Length - 1
    End Sub
    Public Sub ClearConversions()
        Me.Conversions = Nothing
        ' Assigning Nothing to a Single stores 0.
        Me._multiplier = Nothing
        Me._adder = Nothing
    End Sub
    Public Function units() As String
        ' Reads the slot's symbol directly, unlike UnitName, which returns the cached _unitSymbol
        ' set by the constructor or ConversionSetting.
        Return Conversions(_conversionSetting).unitSymbol
    End Function

    Public ReadOnly Property Format As String
        Get
            Return DecimalString()
        End Get
    End Property
    ''' <summary>
    ''' Gives the number of decimals as text, not a format: with _decimals 2 and offsetAccuracy 1 it
    ''' returns "3". Currency units return slot 2's decimals and ignore the offset.
    ''' </summary>
    ReadOnly Property DecimalString(Optional offsetAccuracy As Integer = -1) As String
        Get
            If Me._currency Then Return Me.Conversions(2).decimals.ToString
            If offsetAccuracy >= 0 Then
                Return (offsetAccuracy + _decimals).ToString
            End If
            Return Me._decimals.ToString
        End Get
    End Property

    ReadOnly Property DecimalNumber As Integer
        Get
            If Me._currency Then Return Me.Conversions(2).decimals

            Return Me._decimals
        End Get
    End Property

    ReadOnly Property ActualMultiplier As Single
        Get
            If Me._currency Then Return Me.Conversions(2)._multiplier

            Return Me._multiplier
        End Get
    End Property
    ''' <summary>
    ''' Builds a fixed-point format: 2 decimals give "f2", which prints 3.14159 as "3.14".
    ''' </summary>
    Public Function StringFormat() As String
        Return "f" & Me.DecimalString
    End Function
    Public ReadOnly Property unitsTrimmed As String
        Get
            Return Conversions(_conversionSetting).unitSymbol.Replace(" ", "_")
        End Get
    End Property
    ''' <summary>
    ''' The text part comes from extractS, which formats with StringFormat, so its decimals follow
    ''' DecimalString; the number part is the unrounded display value.
    ''' </summary>
    Public Function extractB(ByVal base As Single, Optional extension As Boolean = False) As dataValue
        Return New dataValue(Me.extractS(base, extension, Me.DecimalNumber + 1), Me.extract(base))
    End Function
    Public Function extractB(ByVal base As Double, Optional extension As Boolean = False) As dataValue
        Return New dataValue(Me.extractS(CType(base, Single), extension, Me.DecimalNumber + 1), Me.extract(CType(base, Single)))
    End Function
    Public Function extract(ByVal base As Single) As Single
        Return base * Me.Conversions(_conversionSetting)._multiplier + Me.Conversions(_conversionSetting)._adder
    End Function

    ''' <summary>
    ''' Integer times Single gives a Single, which is narrowed back to Integer with rounding: with
    ''' multiplier 3.28084, 10 gives 32.8084 and then 32.
    ''' </summary>
    Public Function extract(ByVal base As Integer) As Integer
        Return base * Me.Conversions(_conversionSetting)._multiplier + Me.Conversions(_conversionSetting)._adder
    End Function

    Public Function extractD(ByVal base As Double) As Double
        Return base * Me.Conversions(_conversionSetting)._multiplier + Me.Conversions(_conversionSetting)._adder
    End Function
    Public Function extract(ByVal base As vectordbl3) As vectordbl3
        Return New vectordbl3(base.x * Me.Conversions(_conversionSetting)._multiplier + Me.Conversions(_conversionSetting)._adder, base.y * Me.Conversions(_conversionSetting)._multiplier + Me.Conversions(_conversionSetting)._adder, base.z * Me.Conversions(_conversionSetting)._multiplier + Me.Conversions(_conversionSetting)._adder)
    End Function

    Public Function extract(ByVal base As Double) As Single
        Return CType(base * Me.Conversions(_conversionSetting)._multiplier + Me.Conversions(_conversionSetting)._adder, Single)
    End Function
    ''' <summary>
    ''' Adds a "k" suffix for slots whose symbol begins with "$" and whose multiplier is at least 1.
    ''' </summary>
    Public Function extractExt() As String
        If Me.Conversions(_conversionSetting).unitSymbol.StartsWith("$") AndAlso Conversions(_conversionSetting)._multiplier >= 1 Then
            Return "k"
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Joins the display value, any "k" suffix, a space and the slot symbol, using the current
    ''' culture's decimal separator: 32.8084 with "f2" and symbol "ft" gives "32.81 ft".
    ''' </summary>
    Public Function extractS(ByVal base As Single, Optional ByVal extension As Boolean = False, Optional ByVal decimals As Integer = -1) As String
        Return (Me.extract(base)).ToString(Me.StringFormat, CultureInfo.CurrentCulture) & Me.extractExt & " " & Me.Conversions(_conversionSetting).unitSymbol
    End Function

    ''' <summary>
    ''' The slot comes from the uT number, but the decimals still come from the selected setting
    ''' through StringFormat.
    ''' </summary>
    Public Function extractS(ByVal unitNumber As uT, ByVal base As Single) As String
        Return (Conversions(unitNumber)._multiplier * base + Conversions(unitNumber)._adder).ToString(Me.StringFormat) & " " & Me.Conversions(unitNumber).unitSymbol
    End Function

    Public Function extractS(ByVal base As Double, Optional extension As Boolean = False) As String
        Return Me.extractS(CType(base, Single), extension, Nothing)
    End Function

    ''' <summary>
    ''' Inverse of extract: 32.8084 ft with multiplier 3.28084 and adder 0 gives 10. A multiplier of
    ''' 0 yields infinity or NaN rather than an exception.
    ''' </summary>
    Public Function enter(ByVal base As Single) As Single
        Return (base - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier
    End Function
    Public Function enter(ByVal base As Decimal) As Single
        Return (CType(base, Single) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier
    End Function
    ''' <summary>
    ''' The division gives a Single, which CType rounds to the nearest Integer.
    ''' </summary>
    Public Function enter(ByVal base As Integer) As Integer
        Return CType((CInt(base) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier, Integer)
    End Function
    Public Function enter(ByVal base As vectordbl3) As vectordbl3
        Return New vectordbl3((CType(base.x, Single) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier, (CType(base.y, Single) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier, (CType(base.z, Single) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier)
    End Function

    Public Function enter(ByVal base As SharpDX.Vector3) As SharpDX.Vector3
        Return New SharpDX.Vector3((CType(base.X, Single) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier, (CType(base.Y, Single) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier, (CType(base.Z, Single) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier)
    End Function
    ''' <summary>
    ''' The text is parsed with the current culture's number rules, and text that is not a number
    ''' throws InvalidCastException; the Double result is narrowed to Single.
    ''' </summary>
    Public Function enter(ByVal base As String) As Single
        Return (CType(base, Double) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier
    End Function

    Public Function enterD(ByVal base As String) As Double
        Return (CType(base, Double) - Me.Conversions(Me._conversionSetting)._adder) / Me.Conversions(Me._conversionSetting)._multiplier
    End Function

    ''' <summary>
    ''' Uses the slot at this uT's number, not the selected setting.
    ''' </summary>
    Public Function enter(ByVal unitNumber As uT, ByVal base As String) As Single
        With Me.Conversions(unitNumber)
            Return (CType(base, Double) - ._adder) / ._multiplier
        End With
    End Function
    Public Function units(ByVal unitNumber As uT) As String
        Return Me.Conversions(unitNumber).unitSymbol
    End Function
    Public Function enterDQuick(ByVal base As String) As Double
        With Me.Conversions(Me._conversionSetting)
            Return (CType(base, Double) - ._adder) / ._multiplier
        End With
    End Function
End Structure
