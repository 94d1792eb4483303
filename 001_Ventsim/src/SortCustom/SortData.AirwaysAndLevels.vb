' Orders airways and levels for sorting: by their four-value R0 or Rlevel arrays, by PID, or by
' name regardless of case. Only SortPID implements IComparer(Of Object). The other classes expose
' a Compare with a matching signature, so it can be passed with AddressOf as a Comparison.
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

    Public Class SortVentAirwaysR
        Public Function Compare(x As Airway, y As Airway) As Integer
            ' Compares elements 0 to 3 in turn, and the first difference decides, so (1,5,..)
            ' sorts before (2,0,..). When all four match, the loop ends with no Return and the
            ' function yields 0, the Integer default.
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

            ' Uses the same element-by-element order as SortVentAirwaysR, read from Rlevel.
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
        Public Function Compare(x As Object, y As Object) As Integer Implements Collections.Generic.IComparer(Of Object).Compare
            ' Sorts by ascending PID. Both arguments must be Airway objects, or the CType casts
            ' throw InvalidCastException.
            If CType(x, VentsimObjects.Airway).PID > CType(y, VentsimObjects.Airway).PID Then Return 1
            If CType(x, VentsimObjects.Airway).PID < CType(y, VentsimObjects.Airway).PID Then Return -1 Else Return 0
        End Function
    End Class

    Public Class SortByAirway
        Public Function Compare(x As Airway, y As Airway) As Integer
            ' Uses an ordinal, case-insensitive name order, so "a1" and "A1" compare as 0.
            Compare = String.Compare(x.data.Name, y.data.Name, StringComparison.OrdinalIgnoreCase)
        End Function
    End Class
End Namespace
