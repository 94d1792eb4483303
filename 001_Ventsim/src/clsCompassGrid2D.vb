' Comparers for sorting airways: one by resistance from highest to lowest, the other by identifier
' from lowest to highest.
Imports Ventsim.PublicEnums

Public Class SortVentAirwaysR
    Implements IComparer(Of TypeVentsimAirway)

    Public Function Compare(ByVal x As Ventsim.TypeVentsimAirway, ByVal y As Ventsim.TypeVentsimAirway) As Integer Implements System.Collections.Generic.IComparer(Of Ventsim.TypeVentsimAirway).Compare
        ' Negating the sign reverses the order. With resistances 5 and 2, Sign(3) is 1, which is
        ' negated to -1, so x sorts first.
        Return -System.Math.Sign(x.ventresistance.value - y.ventresistance.value)
    End Function
End Class

Public Class SortByAirway
    Implements IComparer(Of TypeVentsimAirway)

    Public Function Compare(ByVal x As Ventsim.TypeVentsimAirway, ByVal y As Ventsim.TypeVentsimAirway) As Integer Implements System.Collections.Generic.IComparer(Of Ventsim.TypeVentsimAirway).Compare
        ' The sign of the identifier difference gives ascending order, and equal identifiers
        ' return 0.
        Return System.Math.Sign(x.identifier - y.identifier)
    End Function
End Class
