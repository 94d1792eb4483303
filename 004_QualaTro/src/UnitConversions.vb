''' <summary>
''' One conversion slot as TypeUnits reads it: a display value is base × _multiplier + _adder, shown
''' with decimals places and followed by unitSymbol.
''' </summary>
<Serializable>
Public Structure UnitConversions
    Public Name As String
    Public _multiplier As Single
    Public _adder As Single
    Public unitSymbol As String
    Public _currency As Boolean
    Public decimals As Integer

    Public Sub New(ByVal NameVal As String, ByVal SymbolVal As String, ByVal MultiplierVal As Single, ByVal AddVal As Single, ByVal decimalPlaces As Integer, Optional ByVal currency As Boolean = False)
        Me.Name = NameVal
        Me._multiplier = MultiplierVal
        Me._adder = AddVal
        Me.unitSymbol = SymbolVal
        Me.decimals = decimalPlaces
        Me._currency = currency
    End Sub


End Structure
