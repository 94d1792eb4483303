' Provides comparers that sort lists of program records: entries by name then path, path progress
' by distance in either direction, queued items by end time, points and vectors by coordinate
' keys, mesh items by region then Y, and text items by z then y. None of the classes holds state,
' so one instance can be reused for any number of sorts. Each one compares its fields in a fixed
' priority and moves to the next field only on a tie. When all of its keys match, each returns
' zero, which leaves the relative order of those items to the sort routine.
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

    Public Class SortTypeComboArray
        Implements IComparer(Of TypeComboArray)
        ''' <summary>
        ''' Name decides first, and RawDataPath is compared only when the names match. Two entries
        ''' both named "A" with paths "p2" and "p1" therefore end up with p1 first.
        ''' </summary>
        Public Function Compare(x As TypeComboArray, y As TypeComboArray) As Integer Implements Collections.Generic.IComparer(Of TypeComboArray).Compare
            If x.Name = y.Name Then
                Compare = String.Compare(x.RawDataPath, y.RawDataPath)
                Return Compare
            End If

            ' The value is assigned to the function name and returned at End Function.
            ' String.Compare is culture-aware, so its order can differ from a plain ordinal byte
            ' order.
            Compare = String.Compare(x.Name, y.Name)
        End Function
    End Class

    Public Class SortPathAscending
        Implements IComparer(Of typePathProgress)
        ''' <summary>
        ''' Sorts ascending by distance, so distances 5, 2 and 9 come out as 2, 5, 9.
        ''' </summary>
        Public Function Compare(x As typePathProgress, y As typePathProgress) As Integer Implements Collections.Generic.IComparer(Of typePathProgress).Compare
            If x.distance = y.distance Then Return 0
            If x.distance > y.distance Then Return 1
            If x.distance < y.distance Then Return -1
        End Function
    End Class

    Public Class SortPathDescending
        Implements IComparer(Of typePathProgress)
        ''' <summary>
        ''' Uses the same tests as SortPathAscending with the results swapped, giving descending
        ''' order: 5, 2 and 9 come out as 9, 5, 2.
        ''' </summary>
        Public Function Compare(x As typePathProgress, y As typePathProgress) As Integer Implements Collections.Generic.IComparer(Of typePathProgress).Compare
            If x.distance = y.distance Then Return 0
            If x.distance < y.distance Then Return 1
            If x.distance > y.distance Then Return -1
        End Function
    End Class

    Public Class SortTimeQueue
        Implements IComparer(Of typeDynamicQueue)
        Public Function Compare(x As typeDynamicQueue, y As typeDynamicQueue) As Integer Implements Collections.Generic.IComparer(Of typeDynamicQueue).Compare
            '------------------------------------------------------------
            ' Compares just the end time. 
            '------------------------------------------------------------
            '----for a particular selection set
            ' Ascending by dateEnd, so the one ending first comes first.
            Return x.dateEnd.CompareTo(y.dateEnd)
        End Function
    End Class

    Public Class SortPoint5F
        Implements IComparer(Of Point5F)
        ''' <summary>
        ''' The primary key is x.Point.Point, compared with that type's own operators. Point.Z
        ''' breaks ties, and both keys sort ascending.
        ''' </summary>
        Public Function Compare(x As Point5F, y As Point5F) As Integer Implements Collections.Generic.IComparer(Of Point5F).Compare
            If x.Point.Point > y.Point.Point Then
                Return 1
            ElseIf x.Point.Point < y.Point.Point Then
                Return -1
            ElseIf x.Point.Z > y.Point.Z Then
                Return 1
            ElseIf x.Point.Z < y.Point.Z Then
                Return -1
            End If
            Return 0
        End Function
    End Class

    Public Class SortSensorsByDate
        ''' <summary>
        ''' This class is not declared as an IComparer, so it is called directly or passed with
        ''' AddressOf wherever a Comparison is accepted. It orders sensors by Time ascending,
        ''' earliest first.
        ''' </summary>
        Public Function Compare(x As TypeVentsimSensor, y As TypeVentsimSensor) As Integer

            Dim tx1 = x.Time, ty1 = y.Time

            If tx1 > ty1 Then
                Return 1
            ElseIf tx1 < ty1 Then
                Return -1
            End If
            Return 0

        End Function
    End Class

    Public Class SortPoint3byX
        Implements IComparer(Of Point3)
        ''' <summary>
        ''' Only X is compared, so two points with equal X compare as 0 whatever their other
        ''' coordinates are.
        ''' </summary>
        Public Function Compare(x As Point3, y As Point3) As Integer Implements Collections.Generic.IComparer(Of Point3).Compare
            If x.X < y.X Then Return -1
            If x.X > y.X Then Return 1
            Return 0
        End Function
    End Class

    Public Class ResSort
        Implements IComparer(Of meshStructure)
        ''' <summary>
        ''' Region sorts descending and Y sorts ascending within a region. For example, (region 2, Y
        ''' 5) comes before (region 1, Y 0), and (region 1, Y 3) comes before (region 1, Y 8).
        ''' </summary>
        Public Function Compare(x As meshStructure, y As meshStructure) As Integer Implements Collections.Generic.IComparer(Of meshStructure).Compare


            '**********************************************************************
            '*  bundle all of the same regions together
            '**********************************************************************
            If x.Region > y.Region Then
                Return -1
            ElseIf x.Region < y.Region Then
                Return 1
            End If

            ' Y is reached only for items in the same region. If Y also matches, control falls to
            ' End Function, and the Integer default of 0 is returned.
            If x.Y > y.Y Then
                Return 1
            ElseIf x.Y < y.Y Then
                Return -1
            End If


        End Function
    End Class

    Public Class TextSortHiLow
        Implements IComparer(Of indexTextStructure)
        ''' <summary>
        ''' Sorts by z descending, then y descending. The pairs (z 3, y 1), (z 3, y 4) and (z 5, y
        ''' 0) come out as (5, 0), (3, 4), (3, 1). When both z and y are equal, the function returns
        ''' the default 0.
        ''' </summary>
        Public Function Compare(x As indexTextStructure, y As indexTextStructure) As Integer Implements Collections.Generic.IComparer(Of indexTextStructure).Compare

            If x.z > y.z Then
                Return -1
            ElseIf x.z < y.z Then
                Return 1
            ElseIf x.y > y.y Then
                Return -1
            ElseIf x.y < y.y Then
                Return 1
            End If
        End Function
    End Class

    Public Class TextSortLowHi
        Implements IComparer(Of indexTextStructure)
        ''' <summary>
        ''' Mirrors TextSortHiLow with both keys ascending, so the same pairs come out as (3, 1),
        ''' (3, 4), (5, 0).
        ''' </summary>
        Public Function Compare(x As indexTextStructure, y As indexTextStructure) As Integer Implements Collections.Generic.IComparer(Of indexTextStructure).Compare

            If x.z > y.z Then
                Return 1
            ElseIf x.z < y.z Then
                Return -1
            ElseIf x.y > y.y Then
                Return 1
            ElseIf x.y < y.y Then
                Return -1
            End If
        End Function
    End Class

    Public Class Point2IDSortFbyValue
        Implements IComparer(Of point2ID)
        ''' <summary>
        ''' Sorts ascending by valueF; equal values return 0.
        ''' </summary>
        Public Function Compare(x As point2ID, y As point2ID) As Integer Implements Collections.Generic.IComparer(Of point2ID).Compare
            If x.valueF = y.valueF Then Return 0
            If x.valueF > y.valueF Then Return 1
            If x.valueF < y.valueF Then Return -1
        End Function
    End Class

    Public Class SortVector3ElevLastLoHi
        ''' <summary>
        ''' Sorts by Y ascending, then Z descending, then X descending. With equal Y, (X 1, Z 2)
        ''' comes before (X 4, Z 1). With equal Y and Z, the larger X comes first.
        ''' </summary>
        Public Function Compare(x As Vector3, y As Vector3) As Integer

            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by lastZ (zero at start, highest blasts after)
            If x.Y > y.Y Then
                Return 1
            ElseIf x.Y < y.Y Then
                Return -1
            ElseIf x.Z > y.Z Then
                Return -1 'sort so that last lifts are high (x larger than y)
            ElseIf x.Z < y.Z Then
                Return 1 'sort so that last lifts are low (x less than y)

                '-sort by X 
            ElseIf x.X > y.X Then
                Return -1
            ElseIf x.X < y.X Then
                Return 1
            End If
            ' This line is reached only when X, Y and Z all match.
            Return 0
        End Function
    End Class

    '-sort by most recent
    Public Class SortVector3ElevLastxHiLo
        ''' <summary>
        ''' Differs from SortVector3ElevLastLoHi only in the Z step, which here sorts ascending. Y
        ''' stays ascending and X stays descending, so with equal Y a vector with Z 1 comes before
        ''' one with Z 2.
        ''' </summary>
        Public Function Compare(x As Vector3, y As Vector3) As Integer

            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by lastZ (zero at start, highest blasts after)
            If x.Y > y.Y Then
                Return 1
            ElseIf x.Y < y.Y Then
                Return -1
            ElseIf x.Z > y.Z Then
                Return 1 'sort so that last lifts are high (x larger than y)
            ElseIf x.Z < y.Z Then
                Return -1 'sort so that last lifts are low (x less than y)

                '-sort by X 
            ElseIf x.X > y.X Then
                Return -1
            ElseIf x.X < y.X Then
                Return 1
            End If
            ' This line is reached only when all three components are equal.
            Return 0


        End Function
    End Class

End Namespace
