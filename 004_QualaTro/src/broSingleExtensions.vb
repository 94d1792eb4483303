''' <summary>
''' Adds tolerance comparisons to Single and Double: DiffersFrom is true when the gap exceeds tol,
''' ComparesTo when it is below tol, and tol defaults to 1. A gap exactly equal to tol makes both
''' false; 2 and 3, for example, neither differ nor compare.
''' </summary>
Public Module SingleExtensions
    <Runtime.CompilerServices.Extension>
    Public Function DiffersFrom(a As Single, b As Single, Optional tol As Single = 1.0F) As Boolean
        Return Math.Abs(b - a) > tol
    End Function

    <Runtime.CompilerServices.Extension>
    Public Function ComparesTo(a As Single, b As Single, Optional tol As Single = 1.0F) As Boolean
        Return Math.Abs(a - b) < tol
    End Function
End Module

Public Module DoubleExtensions
    <Runtime.CompilerServices.Extension>
    Public Function DiffersFrom(a As Double, b As Double, Optional tol As Single = 1.0F) As Boolean
        Return Math.Abs(b - a) > tol
    End Function

    <Runtime.CompilerServices.Extension>
    Public Function ComparesTo(a As Double, b As Double, Optional tol As Single = 1.0F) As Boolean
        Return Math.Abs(a - b) < tol
    End Function
End Module
