Imports SharpDX, Patch, QualaTro, SharpDX.Matrix, SharpDX.Vector3, Chasm.DotVector

Public Class RenderWindow

#Region "Class fields"

    Public Swap As SharpDX.Direct3D9.SwapChain
    Public BackBuffer As Direct3D9.Surface
    Public ZBuffer As Direct3D9.Surface

    ' grid for use with snapping and displaying rulers in 2D apps
    Public GridData As Grid

    ' data for drawing solid and transparent reference surface and conduit meshes
    Public SmoothSolidConduitBufferRequiredSize As Integer
    ''' <summary>
    ''' Each size field below has a matching VertexBuffer field of the same stem. A size and its
    ''' buffer are separate public members, so either can be set without the other.
    ''' </summary>
    Public FlatSolidConduitBufferRequiredSize As Integer
    Public SmoothTransparentConduitBufferRequiredSize As Integer
    Public FlatTransparentConduitBufferRequiredSize As Integer
    Public WireConduitBufferRequiredSize As Integer
    Public TrackConduitBufferRequiredSize As Integer
    Public ArrowBufferRequiredSize As Integer
    Public Reference3DRequiredSize As Integer
    Public Reference3DTexturedRequiredSize As Integer
    Public Reference2DRequiredSize As Integer
    Public RoomSolidRequiredSize As Integer
    Public RoomWireRequiredSize As Integer
    Public DoorArrowRequiredSize As Integer
    Public DoorSolidRequiredSize As Integer
    Public DoorWireRequiredSize As Integer
    Public GridRequiredSize As Integer
    Public GridSheetRequiredSize As Integer

    Public SmoothSolidConduitBuffer As Direct3D9.VertexBuffer
    Public FlatSolidConduitBuffer As Direct3D9.VertexBuffer
    Public SmoothTransparentConduitBuffer As Direct3D9.VertexBuffer
    Public FlatTransparentConduitBuffer As Direct3D9.VertexBuffer
    Public WireConduitBuffer As Direct3D9.VertexBuffer
    Public TrackConduitBuffer As Direct3D9.VertexBuffer
    Public ArrowBuffer As Direct3D9.VertexBuffer
    Public Reference3DBuffer As Direct3D9.VertexBuffer
    Public Reference3DTexturedBuffer As Direct3D9.VertexBuffer
    Public Reference2DBuffer As Direct3D9.VertexBuffer
    Public RoomSolidBuffer As Direct3D9.VertexBuffer
    Public RoomWireBuffer As Direct3D9.VertexBuffer
    Public DoorArrowBuffer As Direct3D9.VertexBuffer
    Public DoorSolidBuffer As Direct3D9.VertexBuffer
    Public DoorWireBuffer As Direct3D9.VertexBuffer
    Public GridBuffer As Direct3D9.VertexBuffer 'for gridlines
    Public GridSheetBuffer As Direct3D9.VertexBuffer 'Added for drawing of Grid to sheet frame colllectors

    ''' <summary>
    ''' This is a plain public Integer and starts at 0 until something assigns it.
    ''' </summary>
    Public DrawOrientationArrowLabelsPolyCount As Integer  ' count of polygons in orientation guide letters

    ''' <summary>
    ''' ReadOnly fixes only the list reference. Items can still be added to or cleared from these
    ''' lists.
    ''' </summary>
    Private ReadOnly _OrientationArrowVertices As List(Of IndexPair)
    Private ReadOnly _OrientationArrowLabelVertices As List(Of IndexPair)
    ''' <summary>
    ''' Matrix is a structure, so until it is assigned it holds all zeros rather than
    ''' Matrix.Identity. Assigning it copies the value.
    ''' </summary>
    Public OrientationArrowsLocationMatrix As Matrix

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' aaFail is ByRef, so this call can overwrite the caller's variable. Read it after the call,
    ''' not before, and keep it apart from the Boolean result.
    ''' </summary>
    Public Function CreateSwapChain(winHandle As IntPtr, width As Integer, height As Integer, aaQuality As Integer, ByRef aaFail As Boolean) As Boolean
        Return True
    End Function

    Public Sub DisposeBuffers()

    End Sub
    ''' <summary>
    ''' Returns true if any buffer is not initialized
    ''' </summary>
    Public Function AnyBuffersNotInitialized() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns true if any buffer is initialized
    ''' </summary>
    Public Function AnyBuffersInitialized() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns true if all buffers are disposed
    ''' </summary>
    Public Function AllBuffersDisposed() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns true if any buffer is disposed
    ''' </summary>
    Public Function AnyBuffersDisposed() As Boolean
        Return True
    End Function

    Public Sub CleanMemory()

    End Sub

    Public Function InitializeBuffers(_device As Direct3D9.Device) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' The track count is the last argument here, although the track fields sit beside the wire
    ''' ones above. Every count is an Integer, so a swapped argument still compiles and goes
    ''' unnoticed.
    ''' </summary>
    Public Sub ValidateBufferSize(ByRef _validateBufferSize As Boolean, _vertexNumberSmoothSolids As Integer, _vertexNumberFlatSolids As Integer, _vertexNumberSmoothTransparents As Integer, _vertexNumberFlatTransparents As Integer, _
                                  _vertexNumberWire As Integer, _vertexNumberArrows As Integer, _vertexNumber3D As Integer, _vertexNumber3DTextured As Integer, _vertexNumber2D As Integer, _vertexNumberRoomSolid As Integer, _vertexNumberRoomWire As Integer, _
                                  _vertexNumberDoorArrow As Integer, _vertexNumberDoorSolid As Integer, _vertexNumberDoorWire As Integer, _vertexNumberTrack As Integer)

    End Sub

    Public Function WriteArrowsToBuffer(_indices() As Integer, _show() As Boolean, _displayWire As Boolean) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

    ''' <summary>
    ''' ByRef on an array lets the callee replace the caller's whole array, not just its elements.
    ''' _colors is jagged, so its inner arrays may differ in length.
    ''' </summary>
    Public Function WriteConduitsToBuffer(ByRef _indices() As Integer, _maxAirwayIndex As Integer, ByRef _show() As Integer, _showTransparent As Boolean, leakages() As Boolean, ByRef _colors()() As Integer, maxPrimitives As Integer) As Tuple(Of Boolean, Integer, Integer, Integer, Integer, Integer(), Integer())
        Return Nothing
    End Function

    Private Sub WriteSmoothConduitVerticesToBuffer(c As Conduit, s As DataStream)

    End Sub

    Private Sub WriteSmoothConduitIndicesToBuffer(c As Conduit, s As DataStream, i As DataStream)

    End Sub

    Private Sub WriteFlatConduitVerticesToBuffer(c As Conduit, s As DataStream)

    End Sub

    Private Sub WriteFlatConduitIndicesToBuffer(c As Conduit, s As DataStream, i As DataStream)

    End Sub

    ''' <summary>
    ''' Writes orientation arrow information to buffers
    ''' </summary>
    ''' <param name="NorthArrowColour">North Arrow Colour</param>
    ''' <param name="EastArrowColour">East Arrow Colour</param>
    ''' <param name="ZAxisColour">Z Axis Colour</param>
    Public Sub WriteOrientationArrows(NorthArrowColour As System.Drawing.Color, EastArrowColour As System.Drawing.Color, ZAxisColour As System.Drawing.Color)

    End Sub

    Public Sub RenderOrientationArrows()

    End Sub


    ''' <summary>
    ''' Updates the solid and transparent and wire vertex buffers for an individual conduit.
    ''' </summary>
    ''' <param name="_index">The conduit's index in the list of conduits.</param>
    ''' <param name="_show">Indicates whether or not to show the conduit.</param>
    ''' <param name="_showTransparent"> Indicates whether or not to show the transparent field.</param>
    ''' <param name="_colors">If solid transparency mode is active, _colors represents an array of color components for this mesh.  The array stores components in the order of blue, green, red, alpha.  Otherwise the array stores colors in the order of blue, green, red, white</param>
    ''' <param name="_buffStart">The starting position, in bytes, of the solid and transparent vertex buffers.</param>
    ''' <param name="_buffCapStart">The starting position, in bytes, of the wire vertex buffer.</param>
    Public Sub UpdateSingleConduitInBuffer(_index As Integer, _show As Integer, _showTransparent As Boolean, _colors() As Integer, _buffStart As Integer, _buffCapStart As Integer)

    End Sub

    Private Function _GetArrowVertices(c As Vector3, d As Vector3, flatThickness As Single, depthShift As Single, width As Single) As Vector3()
        Return Nothing
    End Function

    Public Function WriteTrackConduitsToBuffer(ByRef _directions() As Integer, ByRef _indices() As Integer, ByRef _show() As Integer, ByRef _colors() As Integer, offsets() As Single, trackref() As Integer) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

    Public Function WriteWireConduitsToBuffer(ByRef _indices() As Integer, ByRef _show() As Integer, ByRef _colors()() As Integer) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

#Region "2D and 3D references output methods"

    Public Sub WriteGridToBuffer()

    End Sub

    Public Sub WriteGridSheetToBuffer()

    End Sub

    ''' <summary>
    ''' Loads reference surface and volume mesh data to arrays which are capable of being rapidly copied to vertex and index buffers using DX pointers before rendering.
    ''' </summary>
    ''' <param name="_selColor">Represents the color code for selected mesh faces</param>
    ''' <param name="_refIndices">Represents the spatial reference index collection data.</param>
    ''' <param name="_refIndicesTextured">Represents the spatial reference index collection data that would be textured.  The textured index collection data is a copy of the original index collection data, but is grouped by the texture coordinate surface.</param>
    ''' <param name="_refTextureChangeIndices">Represents the indices in the _refIndicesTextured list where a new texture is used.  Textures always progress from a smaller index to a larger index.</param>
    ''' <param name="isVisible">Represents a function which determines the visibility of each spatial reference</param>
    ''' <returns>Returns a tuple, the first of which indicates whether the data was successfully written to the buffer, the second is the buffer index where textured vertices begin to be stored, and the third is the starting buffer index where non-textured vertices begin to be stored.  These indices may be the same if no textured meshes are used or the data was not successfully written to the buffer.</returns>
    ''' <remarks>Adding textures requires a secondary vertex buffer to store textured meshes.</remarks>
    Public Function WriteReference3DToBuffer(_selColor As Integer, _refIndices As List(Of ReferenceIndex), _refIndicesTextured As List(Of ReferenceIndex), _refTextureChangeIndices As List(Of Integer), isVisible As Func(Of Integer, Integer, Boolean), layerVisibility As List(Of Boolean)) As Tuple(Of Boolean, Integer, Integer)
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads 2D reference mesh data to arrays which are capable of being rapidly copied to vertex and index buffers using DX pointers before rendering.  The values are also used to determine which reference lines are currently selected.
    ''' </summary>
    ''' <param name="_selColor">Represents the color code for selected lines</param>
    ''' <param name="_refIndices">Represents the reference mesh data.</param>
    ''' <param name="isVisible">Represents a function which determines the visibility of each reference</param>
    ''' <returns>Returns a tuple, the first of which indicates whether the data was successfully written to the buffer, and the second of which is the buffer index where vertices begin to be stored.  In this version, the second index will default to 0.</returns>
    Public Function WriteReference2DToBuffer(_selColor As Integer, _refIndices As List(Of ReferenceIndex), isVisible As Func(Of Integer, Integer, Boolean)) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

#End Region

#Region "Room mesh output methods"

    Public Function WriteRoomSolidToBuffer(transparencies() As Integer) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

    Public Function WriteRoomWireToBuffer(floorOnly As Boolean, transparencies() As Integer) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

#End Region

#Region "Door mesh output methods"

    Public Function WriteDoorArrowsToBuffer(transparencies() As Integer, displayWire As Boolean) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

    Public Function WriteDoorSolidToBuffer(transparencies() As Integer) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

    Public Function WriteDoorWireToBuffer(_floorOnly As Boolean, transparencies() As Integer) As Tuple(Of Boolean, Integer)
        Return Nothing
    End Function

#End Region

    Public Sub RenderSolids(_device As Direct3D9.Device, _material As Direct3D9.Material, _backFaceCulling As Boolean, _maxPrimitiveCount As Integer, _vertexNumberSmoothSolids As Integer, _vertexNumberFlatSolids As Integer, _texturedAirways As Boolean)

    End Sub

    Public Sub RenderTransparents(_device As Direct3D9.Device, _material As Direct3D9.Material, _backFaceCulling As Boolean, _maxPrimitiveCount As Integer, _vertexNumberSmoothTransparents As Integer, _vertexNumberFlatTransparents As Integer)

    End Sub

    Public Sub RenderGrid(_device As Direct3D9.Device, _material As Direct3D9.Material, _maxPrimitiveCount As Integer)
    End Sub

    Public Sub RenderGridSheet(_device As Direct3D9.Device, _material As Direct3D9.Material, _maxPrimitiveCount As Integer)
    End Sub

    Public Sub RenderArrows(_device As Direct3D9.Device, _material As Direct3D9.Material, _backFaceCulling As Boolean, _maxPrimitiveCount As Integer, _vertexNumberArrows As Integer)

    End Sub

    ''' <summary>
    ''' _aaQuality and _aaFail are passed ByVal. Pass the values CreateSwapChain reported; changes
    ''' made here do not reach the caller.
    ''' </summary>
    Public Sub RenderWire(_device As Direct3D9.Device, _material As Direct3D9.Material, _aaQuality As Integer, _aaFail As Boolean, _maxPrimitiveCount As Integer, _vertexNumberWire As Integer)

    End Sub

    ''' <summary>
    ''' This takes the same ByVal anti-aliasing pair as RenderWire.
    ''' </summary>
    Public Sub RenderTrack(_device As Direct3D9.Device, _material As Direct3D9.Material, _aaQuality As Integer, _aaFail As Boolean, _maxPrimitiveCount As Integer, _vertexNumberTrack As Integer)
    End Sub

    ''' <summary>
    ''' Pass these two lists in the same form as for WriteReference3DToBuffer. Each change index is
    ''' a position within the textured list, in ascending order.
    ''' </summary>
    Public Sub RenderReference3D(_device As Direct3D9.Device, _material As Direct3D9.Material, _maxPrimitiveCount As Integer, _vertexNumber3D As Integer, _vertexNumber3DTextured As Integer, _refIndicesTextured As List(Of ReferenceIndex), _refTextureChangedIndices As List(Of Integer))

    End Sub

    Public Sub RenderReference2D(_device As Direct3D9.Device, _material As Direct3D9.Material, _maxPrimitiveCount As Integer, _vertexNumber2D As Integer)

    End Sub

    Public Sub RenderRoomSolid(_device As Direct3D9.Device, _material As Direct3D9.Material, _maxPrimitiveCount As Integer, _vertexNumberRoomSolid As Integer)

    End Sub

    Public Sub RenderRoomWire(_device As Direct3D9.Device, _material As Direct3D9.Material, _maxPrimitiveCount As Integer, _vertexNumberRoomWire As Integer)

    End Sub

    Public Sub RenderDoorArrows(_device As Direct3D9.Device, _material As Direct3D9.Material, _backFaceCulling As Boolean, _maxPrimitiveCount As Integer, _vertexNumberDoorArrows As Integer)

    End Sub

    Public Sub RenderDoorSolid(_device As Direct3D9.Device, _material As Direct3D9.Material, _maxPrimitiveCount As Integer, _vertexNumberDoorSolid As Integer)

    End Sub

    Public Sub RenderDoorWire(_device As Direct3D9.Device, _material As Direct3D9.Material, _maxPrimitiveCount As Integer, _vertexNumberDoorWire As Integer)

    End Sub

    Public Sub RenderOrientationGuide(_device As Direct3D9.Device, _material As Direct3D9.Material, _view As Matrix, _proj As Matrix)

    End Sub


#End Region

    ''' <summary>
    ''' Class for storing vertex buffer indices with a color index for 2D orientation arrows
    ''' </summary>
    Private Class IndexPair
        Sub New(c As Integer, i As Integer)

        End Sub

        Public FirstIndex As Integer
        Public SecondIndex As Integer
    End Class

End Class
