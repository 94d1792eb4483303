''' <summary>
''' A set of polygons (SortCustom.SortByPolgyon compares two).
''' </summary>
Public Class TypePolygons
End Class
