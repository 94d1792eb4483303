' Holds a method that turns a PointF profile array and a size into a Bitmap.
Imports System.Drawing


Public Class clsProfiles

    Public Function createProfileBitmap(profileArray() As PointF, size As Integer) As Bitmap

    End Function

End Class
