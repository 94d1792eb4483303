Imports Xunit
Imports CyreVan
Imports QualaTro
Imports SharpDX

Namespace CyreVan
    ''' <summary>
    ''' GraphicsManager keeps its layers in Shared state, so every test that touches it stays in this
    ''' class, whose tests xunit runs one after another.
    ''' </summary>
    Public Class GraphicsManagerTests
        ''' <summary>
        ''' Builds a new Layer with one reference triangle and one reference edge stored under each
        ''' given key. The shapes are all alike, so a yielded item is told apart only by its layer
        ''' index, its key and its object identity.
        ''' </summary>
        Private Shared Function LayerWith(ParamArray keys As Integer()) As Layer
            Dim l As New Layer
            For Each k In keys
                l.MeshData.ReferenceTriangles.Elements.Add(k, New Triangle(Vector3.Zero, Vector3.UnitX, Vector3.UnitY))
                l.MeshData.ReferenceEdges.Elements.Add(k, New Edge(Vector3.Zero, Vector3.UnitX))
            Next
            Return l
        End Function

        <Fact>
        Public Sub ReferenceTrianglesAndEdgesOfRepeatedLayersAreListedOnce()
            ' Layers is Shared, so it is cleared first; layers left by another test would
            ' otherwise shift the indexes asked for below.
            GraphicsManager.Layers.Clear()
            GraphicsManager.Layers.AddRange({LayerWith(4, 7), LayerWith(9), LayerWith(2)})

            ' Layer 2 is asked for twice and layer 1 not at all. The expected result lists layer
            ' 2's key once, then layer 0's keys 4 and 7 in the order they were added, with Item2
            ' holding the layer index and then the key.
            Dim tris = GraphicsManager.YieldReferenceTriangles({2, 0, 2}).ToList()
            Dim edges = GraphicsManager.YieldReferenceEdges({0, 0}).ToList()

            Assert.Equal({"2:2", "0:4", "0:7"}, tris.Select(Function(t) t.Item2(0) & ":" & t.Item2(1)))
            ' Assert.Same shows the yielded triangle is the very object stored in the layer's
            ' collection.
            Assert.Same(GraphicsManager.Layers(0).MeshData.ReferenceTriangles.Elements(7), tris(2).Item1)
            Assert.Equal({"0:4", "0:7"}, edges.Select(Function(e) e.Item2(0) & ":" & e.Item2(1)))
            Assert.Same(GraphicsManager.Layers(0).MeshData.ReferenceEdges.Elements(4), edges(0).Item1)
        End Sub

        <Fact>
        Public Sub TrianglesAndEdgesAddedToALayerAreYielded()
            Dim l As New Layer
            l.AddTriangle(Vector3.Zero, Vector3.UnitX, Vector3.UnitY, Nothing, Nothing)
            l.AddTriangle(Vector3.Zero, Vector3.UnitY, Vector3.UnitZ, Nothing, Nothing)
            l.AddEdge(Vector3.Zero, Vector3.UnitZ, Nothing)
            GraphicsManager.Layers.Clear()
            GraphicsManager.Layers.Add(l)

            ' Vertices(2) is the third corner given to AddTriangle, so this list shows both
            ' triangles in the order they were added.
            Dim tris = GraphicsManager.YieldReferenceTriangles({0}).Select(Function(t) t.Item1.Vertices(2).Position).ToList()
            Assert.Equal({Vector3.UnitY, Vector3.UnitZ}, tris)
            Assert.Equal(Vector3.UnitZ, GraphicsManager.YieldReferenceEdges({0}).Single().Item1.Vertices(1).Position)
        End Sub

        ' The layers are read as the result is enumerated: the call itself never throws, and an
        ' index outside Layers throws only when it is reached.
        <Fact>
        Public Sub LayerIndexOutsideLayersThrowsOnlyWhenReached()
            GraphicsManager.Layers.Clear()
            ' Layers is empty when the call is made. Layer 0 is added afterwards and index 5 never
            ' exists, so the first MoveNext reaches layer 0's edge and the second reaches index 5.
            Dim result = GraphicsManager.YieldReferenceEdges({0, 5})
            GraphicsManager.Layers.Add(LayerWith(1))

            Dim e = result.GetEnumerator()
            Assert.True(e.MoveNext())
            Assert.Throws(Of ArgumentOutOfRangeException)(Function() e.MoveNext())
        End Sub
    End Class
End Namespace
