' Stand-in for the RecommendFan assembly: the units a fan curve is given in and their conversion,
' and the human-readable units the service's clients name when a curve names none.
Namespace RecommendFan

    Public Enum FanDataQuantity
        Flow
        Pressure
        Length
    End Enum

    ''' <summary>A unit of fan data: what it measures, its symbol and its size in SI units
    ''' (m³/s, Pa, m).</summary>
    Public NotInheritable Class FanDataUnit
        Private Shared ReadOnly known As New List(Of FanDataUnit)

        ''' <summary>The unit of a curve whose options name none.</summary>
        Public Shared ReadOnly NotGiven As New FanDataUnit(Nothing, "", Double.NaN)
        Public Shared ReadOnly CubicMetresPerSecond As FanDataUnit = Add(FanDataQuantity.Flow, "m3ps", 1.0)
        Public Shared ReadOnly CubicFeetPerMinute As FanDataUnit = Add(FanDataQuantity.Flow, "ft3perMin", 0.3048 ^ 3 / 60.0)
        Public Shared ReadOnly Pascal As FanDataUnit = Add(FanDataQuantity.Pressure, "Pa", 1.0)
        Public Shared ReadOnly KiloPascal As FanDataUnit = Add(FanDataQuantity.Pressure, "kPa", 1000.0)
        Public Shared ReadOnly InchOfWater As FanDataUnit = Add(FanDataQuantity.Pressure, "inWG", 249.08891)
        Public Shared ReadOnly InchOfMercury As FanDataUnit = Add(FanDataQuantity.Pressure, "inHg", 3386.389)
        Public Shared ReadOnly Metre As FanDataUnit = Add(FanDataQuantity.Length, "m", 1.0)
        Public Shared ReadOnly Millimetre As FanDataUnit = Add(FanDataQuantity.Length, "mm", 0.001)
        Public Shared ReadOnly Foot As FanDataUnit = Add(FanDataQuantity.Length, "ft", 0.3048)

        ''' <summary>What the unit measures; Nothing for NotGiven.</summary>
        Public ReadOnly Property Quantity As FanDataQuantity?
        Public ReadOnly Property Symbol As String
        Public ReadOnly Property SIFactor As Double

        Private Sub New(quantity As FanDataQuantity?, symbol As String, siFactor As Double)
            _Quantity = quantity
            _Symbol = symbol
            _SIFactor = siFactor
        End Sub

        Private Shared Function Add(quantity As FanDataQuantity, symbol As String, siFactor As Double) As FanDataUnit
            Dim u As New FanDataUnit(quantity, symbol, siFactor)
            known.Add(u)
            Return u
        End Function

        ''' <summary>The unit with this symbol (case counts: mm and Mm differ), or Nothing.</summary>
        Public Shared Function FromSymbol(symbol As String) As FanDataUnit
            Return known.FirstOrDefault(Function(u) u.Symbol = symbol)
        End Function

        ''' <summary>
        ''' Converts a value given in this unit to the target unit. A curve's options hold NotGiven
        ''' for a unit they don't name, and then the value is taken to be in
        ''' <paramref name="unitIfNotGiven"/>. The target is a FanDataUnit, or a value whose name ends in
        ''' a unit symbol after its last underscore (an enum member such as Flow_m3ps or Length_m).
        ''' </summary>
        Public Function ConvertUnitsAndGet(value As Single, unitIfNotGiven As FanDataUnit, target As Object) As Single
            Dim fromUnit As FanDataUnit = If(Me Is NotGiven, unitIfNotGiven, Me)
            If fromUnit Is Nothing OrElse fromUnit Is NotGiven Then Throw New ArgumentNullException(NameOf(unitIfNotGiven))
            Dim toUnit As FanDataUnit = ReadTarget(target)
            If toUnit.Quantity <> fromUnit.Quantity Then
                Throw New ArgumentException("Cannot convert " & fromUnit.Symbol & " to " & toUnit.Symbol & ".", NameOf(target))
            End If
            Return CSng(value * fromUnit.SIFactor / toUnit.SIFactor)
        End Function

        Private Shared Function ReadTarget(target As Object) As FanDataUnit
            If target Is Nothing Then Throw New ArgumentNullException(NameOf(target))
            Dim asUnit = TryCast(target, FanDataUnit)
            If asUnit Is NotGiven Then Throw New ArgumentException("The target unit is not given.", NameOf(target))
            If asUnit IsNot Nothing Then Return asUnit
            Dim name As String = target.ToString()
            Dim u As FanDataUnit = FromSymbol(name.Substring(name.LastIndexOf("_"c) + 1))
            If u Is Nothing Then Throw New ArgumentException("No fan data unit is named by " & name & ".", NameOf(target))
            Return u
        End Function

        Public Overrides Function ToString() As String
            Return Symbol
        End Function
    End Class

    ''' <summary>The human-readable units the service's clients fall back on for a curve whose
    ''' options name no unit: imperial flows, pressures and lengths.</summary>
    Public Module HumanReadableFanDataUnits
        Public ReadOnly e_HumanReadableFanDataUnitFlow_ft3perMin As FanDataUnit = FanDataUnit.CubicFeetPerMinute
        Public ReadOnly e_HumanReadableFanDataUnitPressure_inHg As FanDataUnit = FanDataUnit.InchOfMercury
        Public ReadOnly e_HumanReadableFanDataUnitLength_ft As FanDataUnit = FanDataUnit.Foot
    End Module

End Namespace
