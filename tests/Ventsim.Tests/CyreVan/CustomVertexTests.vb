Imports Xunit
Imports SharpDX
Imports SharpDX.Direct3D9

Namespace CyreVan
    Public Class CustomVertexTests
        ' The structures built are QualaTro.CustomVertex's: the constructor keeps the colour and W as
        ' Rhw, and Format and StrideSize describe the layout (7 four-byte values).
        <Fact>
        Public Sub TransformedColoredTexturedKeepsColourRhwAndLayout()
            Dim v As New Global.QualaTro.CustomVertex.TransformedColoredTextured(New Vector4(1, 2, 3, 0.5F), &HFF00FF00, New Vector2(0.25F, 0.75F))
            Assert.Equal({1.0F, 2, 3, 0.5F, 0.25F, 0.75F}, {v.X, v.Y, v.Z, v.Rhw, v.Tu, v.Tv})
            Assert.Equal(&HFF00FF00, v.Color)
            Assert.Equal(VertexFormat.PositionRhw Or VertexFormat.Diffuse Or VertexFormat.Texture1, Global.QualaTro.CustomVertex.TransformedColoredTextured.Format)
            Assert.Equal(28, Global.QualaTro.CustomVertex.TransformedColoredTextured.StrideSize)
        End Sub
    End Class
End Namespace
