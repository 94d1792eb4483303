' Supplies IComparer(Of T) classes for airways, levels, plain objects, 2D and 3D points and
' vectors, combo pairs, fuse indexes, mesh and text structures, to be passed to sort and search
' calls. Every Compare here returns 0 whatever it is given, so any two items rank as equal and a
' sort using one of these comparers puts no order on the list. The classes hold no fields and
' share no state, so one instance can be reused across sorts, and no call order is needed.
Imports VentsimUI
Imports System.Collections.Generic
Imports System.Drawing
Imports ceometric.VectorGeometry
Imports VentsimObjects
Imports QualaTro

Namespace SortCustom

''' <summary>
''' Returning 0 for any pair keeps the IComparer contract: Compare(a, a) is 0 and Compare(a, b)
''' equals minus Compare(b, a), so a sort finds no inconsistent result to reject.
''' </summary>
Public Class SortVentAirwaysR
    Implements IComparer(Of Airway)
#Region "IComparer Implementation"

    Public Function Compare(x As Airway, y As Airway) As Integer _
                    Implements System.Collections.Generic.IComparer(Of VentsimObjects.Airway).Compare
        ' Neither argument is read, so Nothing for either airway gives 0 without an exception.
        Return 0
    End Function

#End Region
End Class

''' <summary>
''' Level objects compare equal in every case, and List(Of T).Sort is not a stable sort, so sorting
''' with this comparer does not promise to keep the levels in their input order.
''' </summary>
Public Class SortLevels
    Implements IComparer(Of Level)
#Region "IComparer Implementation"

    Public Function Compare(x As Level, y As Level) As Integer _
                    Implements System.Collections.Generic.IComparer(Of VentsimObjects.Level).Compare
        Return 0
    End Function

#End Region
End Class

Public Class SortPID
    Implements IComparer(Of Object)
#Region "IComparer Implementation"

    ''' <summary>
    ''' Because it is typed on Object, it accepts a list mixing unrelated types; boxed values,
    ''' strings and Nothing all yield 0 against each other.
    ''' </summary>
    Public Function Compare(x As Object, y As Object) As Integer _
                    Implements System.Collections.Generic.IComparer(Of Object).Compare
        Return 0
    End Function

#End Region
End Class

Public Class SortVectorDBL2
    Implements IComparer(Of vectordbl2)
#Region "IComparer Implementation"

    ''' <summary>
    ''' Two differing vectordbl2 values still compare as 0, so BinarySearch with this comparer
    ''' reports a match at the first element it probes in any non-empty range.
    ''' </summary>
    Public Function Compare(x As vectordbl2, y As vectordbl2) As Integer _
                    Implements System.Collections.Generic.IComparer(Of vectordbl2).Compare
        Return 0
    End Function

#End Region
End Class

End Namespace

Namespace Global.SortHelpers
''' <summary>
''' Global. places SortHelpers at the root namespace whatever the project's root namespace is, and
''' Friend keeps this comparer inside the same assembly.
''' </summary>
Friend Class ObjectComparer
    Implements IComparer(Of Object)
#Region "IComparer Implementation"

    Public Function Compare(a As Object, b As Object) As Integer _
                    Implements System.Collections.Generic.IComparer(Of Object).Compare
        Return 0
    End Function

#End Region
End Class
End Namespace

Namespace SortCustom

Public Class SortVectorDBL3_References
    Implements IComparer(Of vectordbl3)

#Region "IComparer Implementation"

    Public Function Compare(x As vectordbl3, y As vectordbl3) As Integer _
                    Implements System.Collections.Generic.IComparer(Of vectordbl3).Compare
        ' No coordinate of either vectordbl3 is read, so the result does not depend on the values
        ' held.
        Return 0
    End Function

#End Region
End Class

Public Class SortPoints
    Implements IComparer(Of System.Drawing.Point)
#Region "IComparer Implementation"

    ''' <summary>
    ''' System.Drawing.Point is a structure, so x and y always arrive as values; any two, such as
    ''' (1, 2) and (5, 0), compare as 0.
    ''' </summary>
    Public Function Compare(x As System.Drawing.Point, y As System.Drawing.Point) As Integer _
                    Implements System.Collections.Generic.IComparer(Of System.Drawing.Point).Compare
        Return 0
    End Function

#End Region
End Class

Public Class SortComboPairByText
    Implements IComparer(Of TypeComboPair)

#Region "IComparer Implementation"

    Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer _
                    Implements System.Collections.Generic.IComparer(Of TypeComboPair).Compare
        Return 0
    End Function

#End Region
End Class

''' <summary>
''' The ByText, ByValue and ByData comparers give identical results, 0 for any pair of
''' TypeComboPair, so swapping one for another changes no sort outcome.
''' </summary>
Public Class SortComboPairByValue
    Implements IComparer(Of TypeComboPair)

#Region "IComparer Implementation"

    Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer _
                    Implements System.Collections.Generic.IComparer(Of TypeComboPair).Compare
        Return 0
    End Function

#End Region
End Class

Public Class SortComboPairByData
    Implements IComparer(Of TypeComboPair)

#Region "IComparer Implementation"

    Public Function Compare(x As TypeComboPair, y As TypeComboPair) As Integer _
                    Implements System.Collections.Generic.IComparer(Of TypeComboPair).Compare
        Return 0
    End Function

#End Region
End Class

Public Class SortByAirway
    Implements IComparer(Of Airway)
#Region "IComparer Implementation"

    Public Function Compare(x As Airway, y As Airway) As Integer _
                    Implements System.Collections.Generic.IComparer(Of VentsimObjects.Airway).Compare
        Return 0
    End Function

#End Region
End Class

Public Class SortFuseIndexbyDistance
    Implements IComparer(Of TypeFuseIndex)

#Region "IComparer Implementation"

    ''' <summary>
    ''' No member of either TypeFuseIndex is read; every pair ranks as equal.
    ''' </summary>
    Public Function Compare(x As TypeFuseIndex, y As TypeFuseIndex) As Integer _
                    Implements System.Collections.Generic.IComparer(Of TypeFuseIndex).Compare
        Return 0
    End Function

#End Region
End Class


Public Class SortPoint2DbyX
    Implements IComparer(Of point2D)

#Region "IComparer Implementation"

    Public Function Compare(x As point2D, y As point2D) As Integer _
                    Implements System.Collections.Generic.IComparer(Of point2D).Compare
        ' The X coordinate is not read: points (3, 1) and (1, 3) compare as 0, the same as two
        ' identical points.
        Return 0
    End Function


#End Region

End Class

Public Class SortPoint3byX
    Implements IComparer(Of Point3)

#Region "IComparer Implementation"

    ''' <summary>
    ''' Point3 values compare as 0 for any coordinates.
    ''' </summary>
    Public Function Compare(x As Point3, y As Point3) As Integer _
                    Implements System.Collections.Generic.IComparer(Of Point3).Compare
        Return 0
    End Function

#End Region

End Class

Public Class SortPoint3DbyX
    Implements IComparer(Of point3F)

#Region "IComparer Implementation"

    Public Function Compare(x As point3F, y As point3F) As Integer _
                    Implements System.Collections.Generic.IComparer(Of point3F).Compare
        Return 0
    End Function


#End Region

End Class

Public Class Point2IDSortFbyValue
    Implements IComparer(Of point2ID)

    ''' <summary>
    ''' This class has no region block but behaves like the others: 0 for any two point2ID values.
    ''' </summary>
    Public Function Compare(x As point2ID, y As point2ID) As Integer _
                    Implements System.Collections.Generic.IComparer(Of point2ID).Compare
        Return 0
    End Function

End Class

Public Class PointSortFbyY
    Implements IComparer(Of PointF)
#Region "IComparer Implementation"

    Public Function Compare(x As PointF, y As PointF) As Integer _
                    Implements System.Collections.Generic.IComparer(Of PointF).Compare
        Return 0
    End Function

#End Region

End Class

''' <summary>
''' SortPointFDesc and SortPointFAsc both return 0 for every pair, so choosing one over the other
''' does not reverse any order.
''' </summary>
Public Class SortPointFDesc
    Implements IComparer(Of PointF)

#Region "IComparer Implementation"

    Public Function Compare(x As PointF, y As PointF) As Integer _
                    Implements System.Collections.Generic.IComparer(Of PointF).Compare
        Return 0
    End Function

#End Region

End Class

Public Class SortPointFAsc
    Implements IComparer(Of PointF)

#Region "IComparer Implementation"

    Public Function Compare(x As PointF, y As PointF) As Integer _
        Implements System.Collections.Generic.IComparer(Of PointF).Compare
        Return 0
    End Function

#End Region

End Class

Public Class ResSort : Implements IComparer(Of meshStructure)

#Region "IComparer Implementation"

    ''' <summary>
    ''' meshStructure items all rank as equal, so a sorted list of them carries no ranking that
    ''' later code could rely on.
    ''' </summary>
    Public Function Compare(x As meshStructure, y As meshStructure) As Integer _
                    Implements System.Collections.Generic.IComparer(Of meshStructure).Compare
        Return 0
    End Function


#End Region
End Class

Public Class TextSortHiLow : Implements IComparer(Of indexTextStructure)

#Region "IComparer Implementation"

    ''' <summary>
    ''' TextSortHiLow and TextSortLowHi give the same 0 for any two indexTextStructure values, so
    ''' they produce the same sort results.
    ''' </summary>
    Public Function Compare(x As indexTextStructure, y As indexTextStructure) As Integer _
                Implements System.Collections.Generic.IComparer(Of indexTextStructure).Compare
        Return 0
    End Function

#End Region

End Class

Public Class TextSortLowHi : Implements IComparer(Of indexTextStructure)

#Region "IComparer Implementation"

    Public Function Compare(x As indexTextStructure, y As indexTextStructure) As Integer _
                Implements System.Collections.Generic.IComparer(Of indexTextStructure).Compare
        Return 0
    End Function

#End Region

End Class

''' <summary>
''' SharpDX.Vector3 is written in full because this file has no Imports for SharpDX.
''' </summary>
Public Class SortVector3ElevLastLoHi : Implements System.Collections.Generic.IComparer(Of SharpDX.Vector3)

#Region "IComparer Implementation"

    Public Function Compare(x As SharpDX.Vector3, y As SharpDX.Vector3) As Integer _
        Implements System.Collections.Generic.IComparer(Of SharpDX.Vector3).Compare
        ' X, Y and Z are all unread, so vectors (0, 0, 5) and (0, 0, -5) compare as 0.
        Return 0
    End Function

#End Region
End Class

Public Class SortVector3ElevLastxHiLo : Implements System.Collections.Generic.IComparer(Of SharpDX.Vector3)

#Region "IComparer Implementation"

    Public Function Compare(x As SharpDX.Vector3, y As SharpDX.Vector3) As Integer _
        Implements System.Collections.Generic.IComparer(Of SharpDX.Vector3).Compare
        ' Gives the same result as the LoHi comparer above for every pair of vectors.
        Return 0
    End Function

#End Region
End Class

End Namespace
