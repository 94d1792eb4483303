Imports QualaTro

''' <summary>
''' The reference triangles and edges of one layer, each kept under its own key, so that
''' {layer index, key} finds an element again.
''' </summary>
Public Class MeshData
    Public ReadOnly ReferenceTriangles As New KeyedElements(Of Triangle)
    Public ReadOnly ReferenceEdges As New KeyedElements(Of Edge)
End Class

''' <summary>
''' Elements stored by key. Keys lists the keys in the order the elements were added.
''' </summary>
Public Class KeyedElements(Of T)
    Public ReadOnly Elements As New Dictionary(Of Integer, T)

    Public ReadOnly Property Keys As IEnumerable(Of Integer)
        Get
            Return Elements.Keys
        End Get
    End Property
End Class
