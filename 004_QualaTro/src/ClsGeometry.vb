''' <summary>
''' Declares two geometry functions that take a cross-section's width, height, area, obstruction and
''' backfill values and return a Single; the perimeter function also takes a DRIVESHAPE and four
''' optional side flags, all defaulting to False.
''' </summary>
Public Class ClsGeometry

    Public Function GetPerimeterObstructed([type] As DRIVESHAPE, width As Single, height As Single, area As Single, perimeter As Single, obstruction As Single, backfill As Single, Optional top As Boolean = False, Optional floor As Boolean = False, Optional left As Boolean = False, Optional right As Boolean = False) As Single

    End Function

    Public Function GetAreaObstructed([type] As Integer, width As Single, height As Single, area As Single, obstruction As Single, backfill As Single) As Single

    End Function
End Class
