' Value types for triangle, quad, two-point and airway triangle geometry built from SharpDX
' Vector3 corners, most carrying an integer Id. VectorQuad and VectorDuo define equality by
' comparing corners in declared order, and each offers a Double key derived from its Id or its
' points.
Imports ceometric
Imports SharpDX

<Serializable> Public Structure VectorTriangle
    Public p1 As Vector3
    Public p2 As Vector3
    Public p3 As Vector3


    Public Sub New(ByVal _p1 As Vector3, ByVal _p2 As Vector3, ByVal _p3 As Vector3)
        p1 = _p1
        p2 = _p2
        p3 = _p3
    End Sub

End Structure

<Serializable> Public Structure VectorQuad
    Public Id As Integer
    ''' <summary>
    ''' Dim makes Earmark Public; the constructor never sets it, so it starts False.
    ''' </summary>
    Dim Earmark As Boolean
    Public p1 As Vector3
    Public p2 As Vector3
    Public p3 As Vector3
    Public p4 As Vector3

    Public Sub New(ByVal i As Integer, ByVal _p1 As Vector3, ByVal _p2 As Vector3, ByVal _p3 As Vector3, ByVal _p4 As Vector3)
        Id = i
        p1 = _p1
        p2 = _p2
        p3 = _p3
        p4 = _p4
    End Sub
    ''' <summary>
    ''' Converting to Double before multiplying avoids Integer overflow: Id 300,000,000 gives
    ''' 3,000,000,000, which Integer cannot hold. Id 7 gives 70.
    ''' </summary>
    Public Function UniqueIdentifier() As Double
        Return CDbl(Id) * 10.0#
    End Function

    ''' <summary>
    ''' Only corners are compared, in order; Id and Earmark are ignored, and the same corners listed
    ''' in a different order are unequal.
    ''' </summary>
    Public Shared Operator =(ByVal c As VectorQuad, ByVal d As VectorQuad) As Boolean
        Return c.p1 = d.p1 AndAlso c.p2 = d.p2 AndAlso c.p3 = d.p3 AndAlso c.p4 = d.p4
    End Operator
    Public Shared Operator <>(ByVal c As VectorQuad, ByVal d As VectorQuad) As Boolean

        Return Not (c.p1 = d.p1 AndAlso c.p2 = d.p2 AndAlso c.p3 = d.p3 AndAlso c.p4 = d.p4)
    End Operator


End Structure

<Serializable> Public Structure VectorDuo
    Public Id As Integer

    'Can't use 3DSimplifed for bend calculations again the error here is 
    'network connectivity. End up loosing sections.
    Public p1 As Vector3
    Public p2 As Vector3
    Public Sub New(ByVal i As Integer, ByVal _p1 As Vector3, ByVal _p2 As Vector3)
        Me.Id = i

        p1 = _p1
        p2 = _p2

    End Sub
    ''' <summary>
    ''' Sums the components of the cross product p1 × p2; for p1 (1,0,0) and p2 (0,1,0) the result
    ''' is 1. Swapping the points negates it, and segments collinear with the origin all give 0.
    ''' </summary>
    Function ToUnique() As Double
        Return ((p1.X * p2.Y - p2.X * p1.Y) + (p1.Y * p2.Z - p2.Y * p1.Z) + (p1.Z * p2.X - p2.Z * p1.X))
    End Function
    ''' <summary>
    ''' Direction matters: a segment and its reverse compare unequal, and Id is ignored.
    ''' </summary>
    Public Shared Operator =(ByVal c As VectorDuo, ByVal d As VectorDuo) As Boolean
        Return c.p1 = d.p1 AndAlso c.p2 = d.p2
    End Operator
    Public Shared Operator <>(ByVal c As VectorDuo, ByVal d As VectorDuo) As Boolean

        Return Not (c.p1 = d.p1 AndAlso c.p2 = d.p2)
    End Operator

End Structure
''' <summary>
''' Unlike the structures above, this one has no Serializable attribute and numbers its corners from
''' P0.
''' </summary>
Public Structure AirwayTriangle2D
    Public Id As Integer
    Public P0 As Vector3
    Public P1 As Vector3
    Public P2 As Vector3

    Public Sub New(_Id As Integer, _P0 As Vector3, _P1 As Vector3, _P2 As Vector3)
        Id = _Id
        P0 = _P0
        P1 = _P1
        P2 = _P2
    End Sub
End Structure
