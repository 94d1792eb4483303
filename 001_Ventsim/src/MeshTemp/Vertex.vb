' Pairs a stream number with four Point4F lists. GetVertex returns Nothing, and AddLine and
' AddRectangle have empty bodies, so the lists start as Nothing and nothing here fills them.
Imports Ventsim
Namespace Global.MeshTemp
Friend Class Vertex

    Friend Stream As Int32
    Friend Vertices As List(Of QualaTro.Point4F)
    Friend Coloured As List(Of QualaTro.Point4F)
    Friend Add As List(Of QualaTro.Point4F)
    Friend Tristrip As List(Of QualaTro.Point4F)

    Public Function GetVertex() As Vertex
        Return Nothing
    End Function

    Private Sub AddLine(ByRef points As List(Of QualaTro.Point4F), x As Single, y As Single)

    End Sub

    Public Sub AddRectangle(left As Single, top As Single, right As Single, bottom As Single)

    End Sub

End Class
End Namespace
