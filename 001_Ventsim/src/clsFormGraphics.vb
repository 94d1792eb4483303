' Holds the per-window Direct3D 9 rendering state for one form. That state covers vertex counts
' for each kind of geometry, SharpDX vertex buffers for nodes and icons, airway colour and
' highlight data, and the view, colour and display settings. The constructor records only the form
' number. The buffer, update and colour methods change no state: GetAirwayColors returns Nothing
' and every other function returns True. As a result, isReady and each Update_ call report
' success.
Option Explicit On
Option Strict On
Imports SharpDX.Direct3D9
Imports VentsimObjects

Public Class clsFormGraphics
    Private intFontSize As Integer
    Private panelDisplay As System.Windows.Forms.Panel

    Public lostDeviceFlag As Boolean
    Public lastRenderModeFlag As Integer

    ''' <summary>
    ''' Vertex counts are kept separately per geometry group (solids, transparents, DXF, rooms,
    ''' doors, arrows, wire, track, icons), with solids and transparents split further into flat and
    ''' smooth counts.
    ''' </summary>
    Public vertexNumberSolids As Integer
    Public vertexNumberFlatSolids As Integer
    Public vertexNumberSmoothSolids As Integer

    Public vertexNumberTransparents As Integer
    Public vertexNumberFlatTransparents As Integer
    Public vertexNumberSmoothTransparents As Integer

    Public vertexNumberDXF2D As Integer
    Public vertexNumberDXF3DColoured As Integer
    Public vertexNumberDXF3DTextured As Integer

    Public vertexNumberRoomSolid As Integer
    Public vertexNumberRoomWire As Integer
    Public vertexNumberDoorSolid As Integer
    Public vertexNumberDoorWire As Integer

    Public airwayVertexIndicies() As Integer
    Public airwayEndCapVertexIndices() As Integer

    ''' <summary>
    ''' vertexTextureIndex uses SharpDX.Point while bufferTextures uses System.Drawing.Point. The
    ''' two types are distinct and cannot be assigned to each other.
    ''' </summary>
    Public vertexTextureIndex As List(Of SharpDX.Point)

    Public vertexNodes As Integer
    Public vertexNumberArrows As Integer
    Public vertexNumberWire As Integer
    Public vertexNumberTrack As Integer
    Public vertexNumberTotalIcons As Integer

    Public vbNode As VertexBuffer
    Public vbIcon As VertexBuffer
    Public bufferTextures As List(Of System.Drawing.Point)
    Public ReferenceTextureChangedIndices As List(Of Integer)

    Public PreviousHighlightedAirways() As Integer
    Public PreviousAirwayCount As Integer

    Public iconTypeList As List(Of Point3)
    Public iconGroupList As List(Of Point3)
    Public iconAnimationFrame() As Single

    ''' <summary>
    ''' A jagged array that outside code reaches only through GetAirwayColors, SetAirwayColors,
    ''' ChangeAirwayColors and CloneAirwayColors.
    ''' </summary>
    Private airwayColours()() As Integer

    Public dxfTextShow As List(Of Integer)
    Private dxfTextHide As List(Of Integer)

    Private formId As Integer

    Public Property ActiveView As VentsimObjects.ActiveView
    Public Property VColour As VentsimObjects.ColorManager
    Public ReadOnly Property Display As QualaTro.displayWindowStructure
    Public Property ModelSpace As QualaTro.modelSpaceType

    Public Function GetAirwayColors(index As Integer) As Integer()

        Return Nothing

    End Function

    Public Sub SetAirwayColors(index As Integer, x As Integer, y As Integer)
    End Sub

    Public Sub ChangeAirwayColors(index As Integer, triangleIndex As Integer, newVlue As Integer)

    End Sub

    Public Sub CloneAirwayColors(D3D As clsFormGraphics)

    End Sub

    ''' <summary>
    ''' Only formNumber is kept. renderTarget is not stored and no buffer is created here.
    ''' </summary>
    Public Sub New(renderTarget As Object, formNumber As Integer)

        formId = formNumber

    End Sub

    Public Sub DisposeBuffers()

    End Sub
    Public Sub CleanMemory()
    End Sub
    Public Function isReady() As Boolean
        Return True
    End Function

    Public Function InitialiseVertexBuffers() As Boolean
        Return True
    End Function

    Public Function ValidateBufferSize() As Boolean
        Return True
    End Function

    Public Function Update_DXF2D() As Boolean

        Return True

    End Function


    Public Function Update_DXF3D() As Boolean

        Return True
    End Function

    ''' <summary>
    ''' Sets the result through the function name. The airway array and index are not read, so even
    ''' an out-of-range index yields True.
    ''' </summary>
    Public Function ShowArrow(ByRef airways() As VentsimObjects.Airway, i As Integer) As Boolean

        ShowArrow = True

    End Function


    Public Function Update_ArrowsBuffer() As Boolean

        Return True
    End Function

    Public Function Update_TrackBuffer() As Boolean

        Return True
    End Function

    Public Function Update_WireBuffer() As Boolean

        Return True
    End Function

    Public Function Update_IconsBuffer() As Boolean

        Return True

    End Function

    Public Function Update_AirwayBuffer(Optional fullUpdate As Boolean = False) As Boolean

        Return True

    End Function

    Public Function Update_Nodes() As Boolean
        Return True
    End Function

    Public Function DisposeFormBuffers() As Boolean

        Return True

    End Function
    Public Sub UpdateBuffers()

    End Sub
End Class
