' Stores world, view and projection matrices and combines them into one transform.
Imports SharpDX

Public Structure Scene
    Private _View As Matrix
    Private _World As Matrix
    Private _Projection As Matrix

    Public Property View() As Matrix
        Get
            Return _View
        End Get
        Set(ByVal Value As Matrix)
            _View = Value
        End Set
    End Property
    Public Property World() As Matrix
        Get
            Return _World
        End Get
        Set(ByVal Value As Matrix)
            _World = Value
        End Set
    End Property
    Public Property Projection() As Matrix
        Get
            Return _Projection
        End Get
        Set(ByVal Value As Matrix)
            _Projection = Value
        End Set
    End Property
    Public Function WorldViewProjection() As Matrix
        ' With SharpDX row vectors, this order applies World, then View, then Projection; swapping
        ' the operands changes the result.
        Return _World * _View * _Projection
    End Function
End Structure
