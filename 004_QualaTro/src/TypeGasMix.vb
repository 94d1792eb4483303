' Pairs a fixed concentration with a partial share in a ZeroFormatter-serializable structure; the
' Index attributes fix each property's serialized slot.
Imports ZeroFormatter

<ZeroFormattable()>
Public Structure TypeGasMix
	<Index(0)> Public Property FixedConcentration As Double
	<Index(1)> Public Property PartPartial As Double

	Public Sub New(fixedC As Double, partP As Double)
		FixedConcentration = fixedC
		PartPartial = partP
	End Sub
	''' <summary>
	''' Compares both fields by exact Double equality, so values that differ only by rounding are
	''' not Like.
	''' </summary>
	Public Shared Operator Like(a As TypeGasMix, b As TypeGasMix) As Boolean
		Return a.FixedConcentration = b.FixedConcentration AndAlso a.PartPartial = b.PartPartial
	End Operator
End Structure
