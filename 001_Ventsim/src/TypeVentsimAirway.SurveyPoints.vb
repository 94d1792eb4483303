''' <summary>
''' The airway's survey points, its calculated centre, its resistance attribute and its
''' identifier (LineData, SortVentAirwaysR and SortByAirway read them).
''' </summary>
Partial Public Structure TypeVentsimAirway
    Public xyz1, xyz2, xyz3, centreCalcXYZ As vectordbl3
    Public ventresistance As VentsimObjects.airAttribute
    Public identifier As Integer
End Structure

''' <summary>
''' The fan class info an airway holds (TypeVentsimAirway.fanInfo).
''' </summary>
Public Class TypeFanClass
End Class
