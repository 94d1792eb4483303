' Stores a segment as two Decimal-based vectordbl3 end points. ToString joins them with "-",
' tostringT with ";", and tostringA joins their labelled toStringAll forms with ";".
Imports System.Runtime.InteropServices

Public Structure lineSegmentDbl3
    Public P0 As vectordbl3
    Public P1 As vectordbl3

    Public Sub New(ByVal x0 As Single, ByVal y0 As Single, ByVal z0 As Single, _
                        ByVal x1 As Single, ByVal y1 As Single, ByVal z1 As Single)
        ' Single coordinates are widened with CDec, so the Decimal end points carry no more
        ' precision than the Single inputs.
        P0 = New vectordbl3(CDec(x0), CDec(y0), CDec(z0))
        P1 = New vectordbl3(CDec(x1), CDec(y1), CDec(z1))
    End Sub

    Public Sub New(ByVal pos0 As vectordbl3, ByVal pos1 As vectordbl3)
        P0 = pos0
        P1 = pos1
    End Sub

    Public Function structureSize() As Integer
        Dim returnVal As Integer = Marshal.SizeOf(Me)
        Return returnVal
    End Function


    Public Overrides Function ToString() As String
        Return P0.ToString & "-" & P1.ToString
    End Function

    Public Function tostringT() As String
        Return P0.ToString & ";" & P1.ToString
    End Function

    Public Function tostringA() As String
        Return P0.toStringAll & ";" & P1.toStringAll
    End Function
End Structure
