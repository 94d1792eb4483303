' Declares the line segment structures that the model geometry uses. These are a 2D segment built
' from two 2D or two 3D points, a sorted 3D segment with equality and length, and a 3D segment
' with length, points along it, rotation about a centre, equality and text conversion.
' modelSpaceType and mouseMove are declared here with no members. Vector2 and Vector3 resolve
' through the SlimDX import.
Imports Ventsim.PublicEnums.licenseTypes
Imports System.runtime.InteropServices
Imports SlimDX


Partial Public Structure modelSpaceType

End Structure

Partial Public Structure mouseMove

End Structure

Partial Public Structure lineSegment2d
    ''' <summary>
    ''' Both constructors are named New and differ only in point type, so a call with Vector2
    ''' arguments picks this one and a call with Vector3 arguments picks the next.
    ''' </summary>
    Public Sub New(ByVal p0 As Vector2, ByVal p1 As Vector2)
    End Sub

    Public Sub New(ByVal p0 As Vector3, ByVal p1 As Vector3)
    End Sub

End Structure


Partial Public Structure linesegment3d_Sorted
    Public Function equal(ByVal compare As linesegment3d_Sorted) As Boolean
        Return True
    End Function

    Public Function Length() As Single
        Return 0
    End Function


End Structure

Partial Public Structure linesegment3d

    Public Function vector() As Vector3
    End Function
    ''' <summary>
    ''' Returns the point a distance from p0 to p1
    ''' </summary>
    Public Function partialPointbyDistance(ByVal distance As Single) As Vector3
    End Function
    ''' <summary>
    ''' Returns the point a fraction of the way from p0 to p1
    ''' </summary>
    Public Function partialPointbyFraction(ByVal fraction As Single) As Vector3
    End Function
    Public Function length() As Single

    End Function

    Public Function rotate(ByVal angle As Single, ByVal centre As Vector3) As Vector3
    End Function

    Public Function structureSize() As Integer

    End Function


    Public Function equal(ByVal compare As linesegment3d) As Boolean

    End Function


    Public Sub New(ByVal x1 As Single, ByVal y1 As Single, ByVal z1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal z2 As Single)
    End Sub

    Public Sub New(ByVal p0 As Vector3, ByVal p1 As Vector3)
    End Sub

    ''' <summary>
    ''' ToString gives the structure's full type name, namespace included, rather than its end
    ''' points, so it reads the same for every segment.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.GetType().ToString
    End Function

    Public Function tostringA() As String

    End Function

    Public Function fromstring(ByVal stringarray() As String) As linesegment3d
    End Function
End Structure
