' Stand-in for SharpDX.Func of older SharpDX releases: a function of two arguments, as the
' renderer's text filter takes it.
Namespace SharpDX

    Public Delegate Function Func(Of In T1, In T2, Out TResult)(arg1 As T1, arg2 As T2) As TResult

End Namespace
