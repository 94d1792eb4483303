' Provides Calculate, which ignores its three arguments and returns zero.
Imports QualaTro
Namespace Global.CommonHelpers
	Friend Module CalculationModule

		Public Function Calculate(a As Double, b As Double, c As Double) As Double
			Return 0
		End Function

	End Module
End Namespace
