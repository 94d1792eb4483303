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
        Public Function Compare(x As FileSystemInfo, y As FileSystemInfo) As Integer Implements Collections.Generic.IComparer(Of System.IO.FileSystemInfo).Compare
            ' Sorts ascending by LastWriteTime, so the oldest file comes first.
            Compare = x.LastWriteTime.CompareTo(y.LastWriteTime)
        End Function
    End Class

    ''' <summary>
    ''' Sorts by Name. Entries with the same Name are then ordered by RawDataPath, so duplicate
    ''' names keep a repeatable order.
    ''' </summary>
    Public Class SortTypeComboArray
        Implements IComparer(Of TypeComboArray)
        Public Function Compare(x As TypeComboArray, y As TypeComboArray) As Integer Implements Collections.Generic.IComparer(Of TypeComboArray).Compare
            If x.Name = y.Name Then
                Compare = String.Compare(x.RawDataPath, y.RawDataPath)
                Return Compare
            End If

            Compare = String.Compare(x.Name, y.Name)
        End Function
    End Class

    Public Class SortPathAscending
        Implements IComparer(Of typePathProgress)
        Public Function Compare(x As typePathProgress, y As typePathProgress) As Integer Implements Collections.Generic.IComparer(Of typePathProgress).Compare
            ' Sorts ascending by Progress, so the lowest progress comes first.
            If x.Progress = y.Progress Then Return 0
            If x.Progress > y.Progress Then Return 1
            If x.Progress < y.Progress Then Return -1
        End Function
    End Class

    Public Class SortPathDescending
        Implements IComparer(Of typePathProgress)
        Public Function Compare(x As typePathProgress, y As typePathProgress) As Integer Implements Collections.Generic.IComparer(Of typePathProgress).Compare
            ' Sorts descending by Progress, so the highest progress comes first.
            If x.Progress = y.Progress Then Return 0
            If x.Progress < y.Progress Then Return 1
            If x.Progress > y.Progress Then Return -1
        End Function
    End Class

    Public Class SortPoint4F_FullHiLow
        Implements IComparer(Of Point4F)
        Public Function Compare(x As Point4F, y As Point4F) As Integer Implements Collections.Generic.IComparer(Of Point4F).Compare
            ' Sorts descending by Point, so the highest value comes first.
            If x.Point = y.Point Then Return 0
            If x.Point > y.Point Then Return -1
            If x.Point < y.Point Then Return 1
        End Function
    End Class

    Public Class SortPoint4F
        Implements IComparer(Of Point4F)
        Public Function Compare(x As Point4F, y As Point4F) As Integer Implements Collections.Generic.IComparer(Of Point4F).Compare
            ' Sorts ascending by Point.
            If x.Point = y.Point Then Return 0
            If x.Point > y.Point Then Return 1
            If x.Point < y.Point Then Return -1
        End Function
    End Class

    Public Class SortTimeQueue
        Implements IComparer(Of typeDynamicQueue)
        Public Function Compare(x As typeDynamicQueue, y As typeDynamicQueue) As Integer Implements Collections.Generic.IComparer(Of typeDynamicQueue).Compare
            '------------------------------------------------------------
            ' Compares just the end time. 
            '------------------------------------------------------------
            '----for a particular selection set
            If x.dateStartDynamics > y.dateEnd Then Return 0
            ' Entries whose date ranges do not overlap (one starts after the other ends) compare
            ' equal, so only overlapping entries reach the end-date test below.
            If x.dateEnd < y.dateStartDynamics Then Return 0
            ' If either entry has PlankDim, PlankFS or PlankRamp set, the pair compares equal and
            ' gets no end-date order.
            If x.PlankDim Then Return 0
            If x.PlankFS Then Return 0
            If y.PlankDim Then Return 0
            If y.PlankFS Then Return 0
            If x.PlankRamp Then Return 0
            If y.PlankRamp Then Return 0


            ' Overlapping, unflagged entries sort ascending by dateEnd, so the one ending first
            ' comes first.
            If x.dateEnd > y.dateEnd Then
                Return 1
            ElseIf x.dateEnd < y.dateEnd Then
                Return -1
            Else
                Return 0
            End If
        End Function
    End Class

    Public Class SortPoint5F
        Implements IComparer(Of Point5F)
        Public Function Compare(x As Point5F, y As Point5F) As Integer Implements Collections.Generic.IComparer(Of Point5F).Compare
            ' Sorts ascending by Point.Point. Ties are broken by Point.Z ascending.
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
        ''' This class does not implement IComparer, so it can only be used where a method with this
        ''' signature is accepted, such as a Comparison delegate made with AddressOf.
        ''' </summary>
        Public Function Compare(x As TypeVentsimSensor, y As TypeVentsimSensor) As Integer

            ' Sorts ascending by DateTim, so the earliest reading comes first.
            Dim tx1 = x.DateTim, ty1 = y.DateTim

            If tx1 > ty1 Then
                Return 1
            ElseIf tx1 < ty1 Then
                Return -1
            End If
            Return 0

        End Function
    End Class


    Public Class SortSensorsByName
        Public Function Compare(x As TypeVentsimSensor, y As TypeVentsimSensor) As Integer

            ' Only the trailing digits of the name count: "Blast12" gives 12 and "Blast9" gives 9,
            ' so 9 sorts before 12 where plain text order would put 12 first. A name with no
            ' trailing digits counts as 0.
            Dim numx = 0, numy = 0, name As New Regex("\d+$")
            '---------------------------------------------
            ' sort sensors by related blast num
            '---------------------------------------------

            Dim mx As Match = name.Match(x.Name)
            If mx.Success Then numx = CDbl(mx.Value)

            Dim my As Match = name.Match(y.Name)
            If my.Success Then numy = CDbl(my.Value)

            If numx > numy Then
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
        Public Function Compare(x As Vector3, y As Vector3) As Integer


            '------------------------------------------------------------------------------------
            '---bring together the X-section planks at the highest point (the back)
            '------------------------------------------------------------------------------------

            '-sort by z
            If x.Z > y.Z Then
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

    Public Class SortVentAirwaysR
        Public Function Compare(x As Airway, y As Airway) As Integer
            ' Compares R0 entries 0 to 3 in order, and the first entry that differs decides. For
            ' example, (1,5,..) sorts before (2,0,..). When all four match, the function returns
            ' the default 0.
            For i = 0 To 3
                If x.data.R0(i) > y.data.R0(i) Then
                    Return 1
                ElseIf x.data.R0(i) < y.data.R0(i) Then
                    Return -1
                End If
            Next
        End Function
    End Class

    Public Class SortLevels
        Public Function Compare(x As Level, y As Level) As Integer

            ' Compares Rlevel entries 0 to 3 in order, and the first entry that differs decides.
            ' When all four match, the function returns the default 0.
            For i = 0 To 3
                If x.data.Rlevel(i) > y.data.Rlevel(i) Then
                    Return 1
                ElseIf x.data.Rlevel(i) < y.data.Rlevel(i) Then
                    Return -1
                End If
            Next

        End Function
    End Class

    ''' <summary>
    ''' unsorted in order of creation
    ''' </summary>
    ''' <remarks></remarks>
    Public Class SortPID
        Implements IComparer(Of Object)
        ''' <summary>
        ''' The interface is typed to Object, but both arguments are cast to Airway. Any other item
        ''' throws InvalidCastException. The order is ascending by PID.
        ''' </summary>
        Public Function Compare(x As Object, y As Object) As Integer Implements Collections.Generic.IComparer(Of Object).Compare
            If CType(x, VentsimObjects.Airway).PID > CType(y, VentsimObjects.Airway).PID Then Return 1
            If CType(x, VentsimObjects.Airway).PID < CType(y, VentsimObjects.Airway).PID Then Return -1 Else Return 0
        End Function
    End Class

    Public Class SortVectorDBL2
        Implements IComparer(Of vectordbl2)
        Public Function Compare(x As vectordbl2, y As vectordbl2) As Integer Implements Collections.Generic.IComparer(Of vectordbl2).Compare
            ' Sorts ascending by Xdbl only. Ydbl is ignored.
            If x.Xdbl = y.Xdbl Then Return 0
            If x.Xdbl > y.Xdbl Then Return 1
            If x.Xdbl < y.Xdbl Then Return -1
        End Function
    End Class


    Public Class SortVectorDBL3_References
        Public Function Compare(x As vectordbl3, y As vectordbl3) As Integer
            ' Sorts by more references first. When references tie, the higher zDbl comes first.
            If x.references > y.references Then Return -1
            If x.references < y.references Then Return 1
            If x.zDbl = y.zDbl Then Return 0
            If x.zDbl > y.zDbl Then Return -1
            If x.zDbl < y.zDbl Then Return 1
        End Function
    End Class

    Public Class SortPoints
        Implements IComparer(Of System.Drawing.Point)
        Public Function Compare(x As System.Drawing.Point, y As System.Drawing.Point) As Integer Implements Collections.Generic.IComparer(Of System.Drawing.Point).Compare
            ' Sorts by X ascending. Within the same X, Y sorts ascending. When X and Y both match,
            ' the function returns the default 0.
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
        Public Function Compare(x As TypeFuseIndex, y As TypeFuseIndex) As Integer Implements Collections.Generic.IComparer(Of TypeFuseIndex).Compare
            ' Sorts descending by Distance1, so the largest distance comes first.
            If x.Distance1 < y.Distance1 Then Return 1 'larger first
            If x.Distance1 > y.Distance1 Then Return -1 'larger first
            Return 0
        End Function
    End Class

    Public Class SortPoint2DbyX
        Implements IComparer(Of point2D)
        Public Function Compare(x As point2D, y As point2D) As Integer Implements Collections.Generic.IComparer(Of point2D).Compare
            ' Sorts ascending by X only.
            If x.X < y.X Then Return -1
            If x.X > y.X Then Return 1
            Return 0
        End Function
    End Class

    Public Class SortPoint3byX
        Implements IComparer(Of Point3)
        Public Function Compare(x As Point3, y As Point3) As Integer Implements Collections.Generic.IComparer(Of Point3).Compare
            ' Sorts ascending by X only.
            If x.X < y.X Then Return -1
            If x.X > y.X Then Return 1
            Return 0
        End Function
    End Class

    Public Class SortPoint3DbyX
        Implements IComparer(Of point3F)
        Public Function Compare(x As point3F, y As point3F) As Integer Implements Collections.Generic.IComparer(Of point3F).Compare
            ' Sorts ascending by Point3.X only.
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
            ' Sorts descending by X. Y is ignored.
            If x.X < y.X Then Return 1
            If x.X > y.X Then Return -1
            Return 0
        End Function
    End Class

    Public Class SortPointFAsc
        Implements IComparer(Of PointF)
        Public Function Compare(x As PointF, y As PointF) As Integer Implements Collections.Generic.IComparer(Of System.Drawing.PointF).Compare
            ' Sorts ascending by X. Y is ignored.
            If x.X < y.X Then Return -1
            If x.X > y.X Then Return 1
            Return 0
        End Function
    End Class

    Public Class SortComboPairByValue
        Implements IComparer(Of TypeComboPair)
        Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer Implements Collections.Generic.IComparer(Of TypeComboPair).Compare
            ' Sorts descending by value, so the largest value comes first.
            If x.value < y.value Then Return 1
            If x.value > y.value Then Return -1
            Return 0
        End Function
    End Class

    Public Class SortComboPairByData
        Implements IComparer(Of TypeComboPair)
        Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer Implements Collections.Generic.IComparer(Of TypeComboPair).Compare
            ' Sorts ascending by data.
            If x.data < y.data Then Return -1
            If x.data > y.data Then Return 1
            Return 0
        End Function
    End Class

    Public Class SortByAirway
        Public Function Compare(x As Airway, y As Airway) As Integer
            ' Compares names ordinally and ignores case, so "Drive1" and "DRIVE1" compare equal,
            ' and the order does not depend on the current culture.
            Compare = String.Compare(x.data.Name, y.data.Name, StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Public Class ResSort
        Implements IComparer(Of meshStructure)
        Public Function Compare(x As meshStructure, y As meshStructure) As Integer Implements Collections.Generic.IComparer(Of meshStructure).Compare


            '**********************************************************************
            '*  bundle all of the same regions together
            '**********************************************************************
            If x.Region > y.Region Then
                Return -1
            ElseIf x.Region < y.Region Then
                Return 1
            End If

            If x.Y > y.Y Then
                Return 1
            ElseIf x.Y < y.Y Then
                Return -1
            End If


        End Function
    End Class

    Public Class TextSortHiLow
        Implements IComparer(Of indexTextStructure)
        Public Function Compare(x As indexTextStructure, y As indexTextStructure) As Integer Implements Collections.Generic.IComparer(Of indexTextStructure).Compare

            ' Sorts by z descending, then y descending, so the highest text comes first. When z
            ' and y both match, the function returns the default 0.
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
        Public Function Compare(x As indexTextStructure, y As indexTextStructure) As Integer Implements Collections.Generic.IComparer(Of indexTextStructure).Compare

            ' Sorts by z ascending, then y ascending. When z and y both match, the function
            ' returns the default 0.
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
        Public Function Compare(x As point2ID, y As point2ID) As Integer Implements Collections.Generic.IComparer(Of point2ID).Compare
            ' Sorts ascending by valueF.
            If x.valueF = y.valueF Then Return 0
            If x.valueF > y.valueF Then Return 1
            If x.valueF < y.valueF Then Return -1
        End Function
    End Class

    Public Class PointSortFbyY
        Implements IComparer(Of PointF)
        Public Function Compare(x As PointF, y As PointF) As Integer Implements Collections.Generic.IComparer(Of PointF).Compare
            ' Sorts ascending by Y. X is ignored.
            If x.Y = y.Y Then Return 0
            If x.Y > y.Y Then Return 1
            If x.Y < y.Y Then Return -1
        End Function
    End Class

    Public Class SortVector3ElevLastLoHi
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
            Return 0
        End Function
    End Class

    '-sort by most recent
    Public Class SortVector3ElevLastxHiLo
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
            Return 0


        End Function
    End Class

End Namespace
