' Supplies comparers for files, points, vectors, sensors, fuse indexes and combo pairs. Each reads
' one or two fields and returns 1, -1 or 0, so a sort puts items in ascending or descending order.
' Classes that implement IComparer(Of T) can go straight to Sort. The rest have a matching Compare
' signature and can be passed with AddressOf as a Comparison. A secondary key is checked only when
' the primary key ties, and fields not read in a Compare never affect the order. Where a function
' reaches its end without a Return, it yields 0.
Imports VentsimObjects
Imports System.Data.OleDb
Imports System.IO
Imports System.Text.RegularExpressions
Imports VentsimGraph
Imports MFClient
Imports QualaTro
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.FileIO
Imports VentsimData
Imports SharpDX

Namespace SortCustom
    ''' <summary>
    ''' Compares two ventsim files based on modified date. 
    ''' </summary>
    ''' <remarks></remarks>
    Public Class SystemInfoByDate
        Implements IComparer(Of FileSystemInfo)
        ''' <summary>
        ''' Puts the oldest file first, since DateTime.CompareTo returns a negative value when x was
        ''' written earlier.
        ''' </summary>
        Public Function Compare(x As FileSystemInfo, y As FileSystemInfo) As Integer Implements Collections.Generic.IComparer(Of System.IO.FileSystemInfo).Compare
            Compare = x.LastWriteTime.CompareTo(y.LastWriteTime)
        End Function
    End Class

    Public Class SortPoint4F_FullHiLow
        Implements IComparer(Of Point4F)
        ''' <summary>
        ''' Sorts by Point in descending order: the larger Point gets -1 and so sorts first.
        ''' </summary>
        Public Function Compare(x As Point4F, y As Point4F) As Integer Implements Collections.Generic.IComparer(Of Point4F).Compare
            If x.Point = y.Point Then Return 0
            If x.Point > y.Point Then Return -1
            If x.Point < y.Point Then Return 1
        End Function
    End Class

    Public Class SortPoint4F
        Implements IComparer(Of Point4F)
        ''' <summary>
        ''' Sorts in ascending order, the reverse of SortPoint4F_FullHiLow on the same Point field.
        ''' </summary>
        Public Function Compare(x As Point4F, y As Point4F) As Integer Implements Collections.Generic.IComparer(Of Point4F).Compare
            If x.Point = y.Point Then Return 0
            If x.Point > y.Point Then Return 1
            If x.Point < y.Point Then Return -1
        End Function
    End Class


    Public Class SortSensorsByName
        Public Function Compare(x As TypeVentsimSensor, y As TypeVentsimSensor) As Integer

            ' The regex \d+$ takes the run of digits at the end of a name. A name with no trailing
            ' digits keeps 0, so it sorts before numbered ones. Because the numbers are compared
            ' as values, Sensor3 sorts before Sensor12, where plain text order would put Sensor12
            ' first.
            Dim numx = 0, numy = 0, name As New Regex("\d+$")
            '---------------------------------------------
            ' sort sensors by related blast num
            '---------------------------------------------

            Dim mx As Match = name.Match(x.Name)
            If mx.Success Then numx = CDbl(mx.Value)

            Dim my As Match = name.Match(y.Name)
            If my.Success Then numy = CDbl(my.Value)

            If numx > numy Then
                ' The lower trailing number sorts first, so 2 comes before 10.
                Return 1
            ElseIf numx < numy Then
                Return -1
            ElseIf x.ToString > y.ToString Then
                Return 1
            ElseIf x.ToString < y.ToString Then
                Return -1
            Else
                Return 0
            End If

        End Function
    End Class

    Public Class SortVector3HiLow
        ''' <summary>
        ''' Orders by Z descending, then by Y descending. X is ignored, so points that differ only
        ''' in X compare as 0. For example, Z=5 sorts before Z=2, and when both Z values are 3, Y=9
        ''' sorts before Y=1.
        ''' </summary>
        Public Function Compare(x As Vector3, y As Vector3) As Integer


            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by z
            If x.Z > y.Z Then
                ' Returning -1 for the larger Z places x earlier, which makes the order run from
                ' high to low.
                Return -1
            ElseIf x.Z < y.Z Then
                Return 1

                '-sort by Y (bottom right)
            ElseIf x.Y > y.Y Then
                Return -1
            ElseIf x.Y < y.Y Then
                Return 1
            End If
            Return 0
        End Function
    End Class

    Public Class SortVector3EW
        ''' <summary>
        ''' Sorts by Y descending first, with Z descending as the tie-break, which reverses the key
        ''' order of SortVector3HiLow. X plays no part.
        ''' </summary>
        Public Function Compare(x As Vector3, y As Vector3) As Integer


            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by Y (bottom right)
            If x.Y > y.Y Then
                Return -1
            ElseIf x.Y < y.Y Then
                Return 1
                '-sort by z
            ElseIf x.Z > y.Z Then
                Return -1
            ElseIf x.Z < y.Z Then
                Return 1


            End If
            Return 0
        End Function
    End Class

    Public Class SortVector3EWDBL
        ''' <summary>
        ''' Gives the same order as SortVector3EW, read from the double-precision yDbl and zDbl
        ''' fields of vectordbl3.
        ''' </summary>
        Public Function Compare(x As vectordbl3, y As vectordbl3) As Integer


            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by Y (bottom right)
            If x.yDbl > y.yDbl Then
                Return -1
            ElseIf x.yDbl < y.yDbl Then
                Return 1
                '-sort by z
            ElseIf x.zDbl > y.zDbl Then
                Return -1
            ElseIf x.zDbl < y.zDbl Then
                Return 1


            End If
            Return 0
        End Function
    End Class

    Public Class SortVector3ByX
        ''' <summary>
        ''' Sorts by X descending only. Equal X returns 0 whatever Y and Z are.
        ''' </summary>
        Public Function Compare(x As Vector3, y As Vector3) As Integer


            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by X (bottom right)
            If x.X > y.X Then
                Return -1
            ElseIf x.X < y.X Then
                Return 1


            End If
            Return 0
        End Function
    End Class

    Public Class SortVector3LoHi
        ''' <summary>
        ''' Mirrors SortVector3HiLow: Z ascending, then Y ascending, so the lowest point comes
        ''' first.
        ''' </summary>
        Public Function Compare(x As Vector3, y As Vector3) As Integer


            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by Z
            If x.Z > y.Z Then
                Return 1
            ElseIf x.Z < y.Z Then
                Return -1

                '-sort by Y 
            ElseIf x.Y > y.y Then
                Return 1
            ElseIf x.Y < y.Y Then
                Return -1
            End If
            Return 0
        End Function
    End Class

    Public Class SortVector4HiLo
        ''' <summary>
        ''' Sorts by X descending, then by Y descending. The Vector4's Z and W are not compared.
        ''' </summary>
        Public Function Compare(x As Vector4, y As Vector4) As Integer


            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by X
            If x.X > y.X Then
                Return -1
            ElseIf x.X < y.X Then
                Return 1

                '-sort by Y 
            ElseIf x.Y > y.Y Then
                Return -1
            ElseIf x.Y < y.Y Then
                Return 1
            End If
            Return 0
        End Function
    End Class

    Public Class SortVectorDBL2
        Implements IComparer(Of vectordbl2)
        ''' <summary>
        ''' Sorts by Xdbl alone, in ascending order.
        ''' </summary>
        Public Function Compare(x As vectordbl2, y As vectordbl2) As Integer Implements Collections.Generic.IComparer(Of vectordbl2).Compare
            If x.Xdbl = y.Xdbl Then Return 0
            If x.Xdbl > y.Xdbl Then Return 1
            If x.Xdbl < y.Xdbl Then Return -1
        End Function
    End Class


    Public Class SortVectorDBL3_References
        ''' <summary>
        ''' Puts the most-referenced entry first. Among equal references, the higher zDbl comes
        ''' first. For example, references 4 sorts before 2, and at references 3 a zDbl of 10 sorts
        ''' before 7.
        ''' </summary>
        Public Function Compare(x As vectordbl3, y As vectordbl3) As Integer
            If x.references > y.references Then Return -1
            If x.references < y.references Then Return 1
            ' This is reached only when references are equal. zDbl then decides, and equal zDbl
            ' gives 0.
            If x.zDbl = y.zDbl Then Return 0
            If x.zDbl > y.zDbl Then Return -1
            If x.zDbl < y.zDbl Then Return 1
        End Function
    End Class

    Public Class SortPoints
        Implements IComparer(Of System.Drawing.Point)
        ''' <summary>
        ''' Sorts by X ascending, with Y ascending as the tie-break. When both X and Y are equal,
        ''' neither check matches and the function ends, yielding 0.
        ''' </summary>
        Public Function Compare(x As System.Drawing.Point, y As System.Drawing.Point) As Integer Implements Collections.Generic.IComparer(Of System.Drawing.Point).Compare
            If x.X = y.X Then
                If x.Y > y.Y Then Return 1
                If x.Y < y.Y Then Return -1
            End If
            If x.X > y.X Then Return 1
            If x.X < y.X Then Return -1
        End Function
    End Class

    Public Class SortFuseIndexbyDistance
        Implements IComparer(Of TypeFuseIndex)
        ''' <summary>
        ''' Sorts by Distance1 only. Fuse indexes at equal distance keep no defined relative order
        ''' under an unstable sort such as List.Sort.
        ''' </summary>
        Public Function Compare(x As TypeFuseIndex, y As TypeFuseIndex) As Integer Implements Collections.Generic.IComparer(Of TypeFuseIndex).Compare
            If x.Distance1 < y.Distance1 Then Return 1 'larger first
            If x.Distance1 > y.Distance1 Then Return -1 'larger first
            Return 0
        End Function
    End Class

    Public Class SortPoint2DbyX
        Implements IComparer(Of point2D)
        Public Function Compare(x As point2D, y As point2D) As Integer Implements Collections.Generic.IComparer(Of point2D).Compare
            If x.X < y.X Then Return -1
            If x.X > y.X Then Return 1
            Return 0
        End Function
    End Class

    Public Class SortPoint3DbyX
        Implements IComparer(Of point3F)
        ''' <summary>
        ''' Sorts by Point3.X ascending only. Y and Z are ignored.
        ''' </summary>
        Public Function Compare(x As point3F, y As point3F) As Integer Implements Collections.Generic.IComparer(Of point3F).Compare
            If x.Point3.X < y.Point3.X Then
                Return -1
            ElseIf x.Point3.X > y.Point3.X Then
                Return 1
            End If
            Return 0
        End Function
    End Class

    Public Class SortPointFDesc
        Implements IComparer(Of PointF)
        Public Function Compare(x As PointF, y As PointF) As Integer Implements Collections.Generic.IComparer(Of System.Drawing.PointF).Compare
            ' Sorts by X descending: the larger X gets -1. SortPointFAsc below is the exact
            ' reverse.
            If x.X < y.X Then Return 1
            If x.X > y.X Then Return -1
            Return 0
        End Function
    End Class

    Public Class SortPointFAsc
        Implements IComparer(Of PointF)
        Public Function Compare(x As PointF, y As PointF) As Integer Implements Collections.Generic.IComparer(Of System.Drawing.PointF).Compare
            If x.X < y.X Then Return -1
            If x.X > y.X Then Return 1
            Return 0
        End Function
    End Class

    Public Class SortComboPairByValue
        Implements IComparer(Of TypeComboPair)
        Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer Implements Collections.Generic.IComparer(Of TypeComboPair).Compare
            ' Puts the largest value first. SortComboPairByData, by contrast, sorts ascending on
            ' the data field.
            If x.value < y.value Then Return 1
            If x.value > y.value Then Return -1
            Return 0
        End Function
    End Class

    Public Class SortComboPairByData
        Implements IComparer(Of TypeComboPair)
        Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer Implements Collections.Generic.IComparer(Of TypeComboPair).Compare
            ' Relies on the < and > operators of the data field's type. Equal data returns 0.
            If x.data < y.data Then Return -1
            If x.data > y.data Then Return 1
            Return 0
        End Function
    End Class

    Public Class PointSortFbyY
        Implements IComparer(Of PointF)
        Public Function Compare(x As PointF, y As PointF) As Integer Implements Collections.Generic.IComparer(Of PointF).Compare
            ' Sorts by Y ascending. X is not compared.
            If x.Y = y.Y Then Return 0
            If x.Y > y.Y Then Return 1
            If x.Y < y.Y Then Return -1
        End Function
    End Class
End Namespace
