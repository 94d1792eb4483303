' Process-wide graphics state lives here as shared fields: a GraphicsContext, lists of render
' windows, layers, conduits, tracks, rooms and doors, plus orientation-arrow geometry, textures
' and friction-factor images. The shown logic walks reference triangles and edges across a chosen
' set of layers. It yields each element lazily, paired with its layer index and key. Duplicate
' layer indices and keys are dropped so that each element is visited once.
Imports QualaTro
Imports SharpDX
Imports SharpDX.Direct3D9
Imports System.Drawing
Imports System.ComponentModel

''' <summary>
''' Along with the private constructor, this makes the class usable only through its shared members,
''' so every caller reads and changes the same lists.
''' </summary>
Public NotInheritable Class GraphicsManager

    Public Shared Context As New GraphicsContext
    Public Shared RenderWindows As New List(Of RenderWindow)
    Public Shared Layers As New List(Of Layer)
    Public Shared Conduits As New List(Of Conduit)
    Public Shared Tracks As New List(Of Track)
    Public Shared Rooms As New List(Of Room)
    Public Shared Doors As New List(Of Door)

    Public Shared DrawingDoor As Door = Nothing
    Public Shared DrawingRoom As Room = Nothing

    ''' <summary>
    ''' The base and head lengths add up to 1.0, and the head is wider than the base (0.32 against
    ''' 0.18); these four values line up in order with the parameters of BuildOrientationArrows.
    ''' </summary>
    Public Shared ReadOnly orientationArrowBaseLength As Single = 0.7
    Public Shared ReadOnly orientationArrowHeadLength As Single = 0.3
    Public Shared ReadOnly orientationArrowBaseWidth As Single = 0.18
    Public Shared ReadOnly orientationArrowHeadWidth As Single = 0.32
    Public Shared OrientationArrowsAxisSwapped As Boolean = False
    Public Shared OrientationArrowXVertices As New List(Of Vector3)
    Public Shared OrientationArrowYVertices As New List(Of Vector3)
    Public Shared OrientationArrowZVertices As New List(Of Vector3)
    Public Shared OrientationArrowXNormals As New List(Of Vector3)
    Public Shared OrientationArrowYNormals As New List(Of Vector3)
    Public Shared OrientationArrowZNormals As New List(Of Vector3)
    Public Shared OrientationArrowShape As New List(Of PointF)
    Public Shared OrientationArrowsRebuilt As Boolean = False
    Public Shared Property AirwayTextures As New List(Of Texture)
    Public Shared Property MipMapLevels As Integer = 1
    Public Shared Property CanNotUseAirwayTextures As Boolean = True
    Public Shared FrictionFactorImageList As New List(Of Image)
    Public Shared FrictionFactorImageList_Small As New List(Of Image)

    ''' <summary>
    ''' A private constructor means no instance can be created; all state is reached through shared
    ''' members.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Sub AddRenderWindow(winHandle As IntPtr, width As Integer, height As Integer, aaQuality As Integer, ByRef aaFail As Boolean)

    End Sub

#Region "Low Level Functions"

    Public Shared Function GetFirstPosition() As Vector3

    End Function

    ''' <summary>
    ''' Deferred: nothing runs until the result is enumerated, so a layer index outside Layers
    ''' raises ArgumentOutOfRangeException during enumeration, not at the call. For _layers {2, 0,
    ''' 2}, layer 2 is visited and then layer 0, each once. Each Tuple carries the triangle and the
    ''' pair {layer index, key}, which callers can pass back as a location.
    ''' </summary>
    Public Shared Iterator Function YieldReferenceTriangles(_layers As Integer()) As IEnumerable(Of Tuple(Of Triangle, Integer()))
        Dim enumLayerIndexes = YieldDistinct(_layers)

        For Each i In enumLayerIndexes
            ' The keys are copied to an array when each layer is reached, so the set walked for
            ' that layer is fixed at that moment.
            Dim enumInd = YieldDistinct(Layers(i).MeshData.ReferenceTriangles.Keys.ToArray)
            For Each j In enumInd
                Yield New Tuple(Of Triangle, Integer())(Layers(i).MeshData.ReferenceTriangles.Elements(j), {i, j})
            Next
        Next
    End Function

    ''' <summary>
    ''' Same traversal as YieldReferenceTriangles, but over ReferenceEdges. It keeps the same {layer
    ''' index, key} pair layout, so both results can be handled alike.
    ''' </summary>
    Public Shared Iterator Function YieldReferenceEdges(_layers As Integer()) As IEnumerable(Of Tuple(Of Edge, Integer()))
        Dim enumLayerIndexes = YieldDistinct(_layers)

        For Each i In enumLayerIndexes
            Dim enumInd = YieldDistinct(Layers(i).MeshData.ReferenceEdges.Keys.ToArray)
            For Each j In enumInd
                Yield New Tuple(Of Edge, Integer())(Layers(i).MeshData.ReferenceEdges.Elements(j), {i, j})
            Next
        Next
    End Function

    ''' <summary>
    ''' Yields each value once, where it first occurs, and only as the result is enumerated.
    ''' </summary>
    Private Shared Function YieldDistinct(_values As Integer()) As IEnumerable(Of Integer)
        ' Distinct keeps first-occurrence order and is itself deferred. An empty array yields
        ' nothing, so the callers then yield nothing too, and a null array raises
        ' ArgumentNullException.
        Return _values.Distinct()
    End Function

#End Region


#Region "Deleting Elements"
    Public Shared Sub AddConduit(ByVal _index As Integer)

    End Sub

    Public Shared Function NumberOfConduitTriangles() As Integer

    End Function

    Public Shared Sub DeleteConduit(_index As Integer)

    End Sub

    Public Shared Sub DeleteAllConduits()

    End Sub

    Public Shared Sub DeleteLayer(_index As Integer)

    End Sub


    Public Shared Sub DeleteAllLayers()

    End Sub


    Public Shared Sub FlagTriangleForDeletion(_layer As Integer, _index As Integer)

    End Sub

    Public Shared Sub FlagEdgeForDeletion(_layer As Integer, _index As Integer)

    End Sub

    Public Shared Sub FlagTextForDeletion(_layer As Integer, _index As Integer)

    End Sub

    Public Shared Sub DeleteFlaggedTriangles()

    End Sub

    Public Shared Sub DeleteFlaggedEdges()

    End Sub

    Public Shared Sub DeleteFlaggedText()

    End Sub


    Public Shared Sub DeleteRoom(_index As Integer)

    End Sub

    Public Shared Sub DeleteAllRooms()

    End Sub

    Public Shared Sub DeleteDoor(_index As Integer)

    End Sub
    Public Shared Sub DeleteAllDoors()

    End Sub
    Public Shared Sub DisposeSwap(i As Integer)

    End Sub

#End Region

#Region "Orientation Arrows"

    Public Shared Sub RebuildOrientationArrows()

    End Sub

    Public Shared Sub SetAirwayTextureIndex(index As Integer)

    End Sub
    Private Shared Function PutTextureFromImage(ByRef tex As Image) As Texture

    End Function
    Public Shared Sub LoadTexturesFromResources()

    End Sub

    Public Shared Sub BuildOrientationArrows(baseHeight As Single, arrowHeadHeight As Single, _
                                       baseWidth As Single, arrowHeadWidth As Single)


    End Sub

    Private Shared Sub BuildLocalVertices(startPoint As Vector3, directionVector As Vector3, perpVector As Vector3, _
                                  baseLength As Single, headLength As Single, _
                                  ByRef VertList As List(Of Vector3), ByRef NormList As List(Of Vector3))

    End Sub

    Private Shared Function BuildOrientationArrowShape(headsize As Integer) As List(Of PointF)

    End Function

    Private Shared Function GetAirwayVertex(ByVal sideLength As Single) As VertexPNC

    End Function

    Private Shared Function GetFlowArrowNormal(ByVal v As Vector3, ByVal m As Vector3, ByVal b As Vector3) As Vector3

    End Function
#End Region



End Class
