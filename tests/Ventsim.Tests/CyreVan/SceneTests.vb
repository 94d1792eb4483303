Imports Xunit
Imports CyreVan
Imports SharpDX

Namespace CyreVan
    Public Class SceneTests
        ' World applies first, then View: translating by (1,2,3) and then scaling by 2 takes the
        ' origin to (2,4,6); the other order would give (1,2,3). A label placed there keeps the
        ' point and its combined flags.
        <Fact>
        Public Sub WorldViewProjectionAppliesWorldThenViewThenProjection()
            Dim s As New Scene With {.World = Matrix.Translation(1, 2, 3), .View = Matrix.Scaling(2), .Projection = Matrix.Identity}
            Dim p = Vector3.TransformCoordinate(Vector3.Zero, s.WorldViewProjection())
            Assert.Equal(New Vector3(2, 4, 6), p)

            Dim label As New RenderString("N", p, Drawing.Color.Red, 1.5F, FontRenderFlags.Centered Or FontRenderFlags.Filtered)
            Assert.Equal(New Vector3(2, 4, 6), label.Position)
            Assert.Equal(5, CInt(label.Flags))
        End Sub
    End Class
End Namespace
