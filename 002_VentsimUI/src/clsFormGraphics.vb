' Holds the per-form rendering state for a Direct3D9 view of the airway model: vertex counts per
' geometry kind, SharpDX vertex buffers, icon and text lists, and per-airway vertex index arrays.
' The constructor reads the shared UI.Display and sizes the per-airway arrays from its airway
' upper bound. The buffer update, validation and disposal methods report success with True and
' change no state, and the airway colour methods leave the colour data untouched, with
' GetAirwayColors returning Nothing.
Option Strict Off
Option Explicit On

Imports System.Collections.Generic
Imports QualaTro
Imports ceometric
Imports Point3 = ceometric.VectorGeometry.Point3

Public Class clsFormGraphics

    Friend airwayColorCount As Integer

    Private renderPanel As Panel

    ''' <summary>
    ''' Shared, so every instance of this class writes through one logger.
    ''' </summary>
    Private Shared logger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()

    Public Property ActiveView As VentsimObjects.ActiveView
    Public Property VColour As VentsimObjects.ColorManager

    ''' <summary>
    ''' Read-only, so it is assigned only in the constructor; every instance reads the same
    ''' UI.Display.
    ''' </summary>
    Public ReadOnly Property Display As displayWindowStructure

    Public Property ModelSpace As modelSpaceType

    Public lostDeviceFlag As Boolean
    Public lastRenderModeFlag As Integer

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

    Public vertexNumberDoorArrows As Integer

    Public vertexNumberDoorSolid As Integer

    Public vertexNumberDoorWire As Integer

    ''' <summary>
    ''' Indexed by airway index and sized once in the constructor, so valid indices run from 0 to
    ''' the airway upper bound at that moment; an upper bound of 9 gives 10 elements.
    ''' </summary>
    Public airwayVertexIndicies() As Integer

    ''' <summary>
    ''' Sized together with airwayVertexIndicies, so both arrays always have the same length.
    ''' </summary>
    Public airwayEndCapVertexIndices() As Integer

    Public vertexNodes As Integer

    Public vertexNumberArrows As Integer

    Public vertexNumberWire As Integer

    Public vertexNumberTrack As Integer

    ''' <summary>
    ''' Left as Nothing until assigned from outside; callers must check before drawing from or
    ''' disposing these buffers.
    ''' </summary>
    Public vbNode As SharpDX.Direct3D9.VertexBuffer
    Public vbIcon As SharpDX.Direct3D9.VertexBuffer
    Public vertexNumberTotalIcons As Integer

    Public bufferTextures As List(Of Point)

    Public ReferenceTextureChangedIndices As List(Of Integer)

    Public PreviousHighlightedAirways() As Integer
    Public PreviousAirwayCount As Integer

    Public iconTypeList As List(Of Point3)
    Public iconGroupList As List(Of Point3)

    Public iconAnimationFrame() As Single

    Private iconVertexCounts()() As Integer

    Public dxfTextShow As List(Of Integer)

    Private textIndexList As List(Of Integer)
    Private textIndexCount As Integer

#Region "Airway Coloring"
    Public Function GetAirwayColors(index As Integer) As Integer()

        Return Nothing

    End Function

    Public Sub SetAirwayColors(index As Integer, inlet As Integer, outlet As Integer, arrow As Integer)

    End Sub

    Public Sub ChangeAirwayColors(index As Integer, triangleIndex As Integer, newVlue As Integer)

    End Sub

    Public Sub CloneAirwayColors(D3D As clsFormGraphics)

    End Sub

#End Region

    ''' <summary>
    ''' renderTarget and formNumber are not read here. Display must be set before the ReDim lines,
    ''' because they read Display.modelSpace.
    ''' </summary>
    Public Sub New(renderTarget As Object, formNumber As Integer)
        Display = UI.Display

        ReDim airwayEndCapVertexIndices(Display.modelSpace.Airway.UpperBound)
        ReDim airwayVertexIndicies(Display.modelSpace.Airway.UpperBound)

        ' Only these two lists are created; bufferTextures, dxfTextShow and the other List fields
        ' stay Nothing until assigned.
        iconTypeList = New List(Of Point3)
        iconGroupList = New List(Of Point3)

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
    ''' airways is passed ByRef, so the method may replace the caller's array reference as well as
    ''' read element i.
    ''' </summary>
    Public Function ShowArrow(ByRef airways() As VentsimObjects.Airway, i As Integer) As Boolean

        Return True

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

    Public Function Update_AirwayBuffer(Optional ByVal fullUpdate As Boolean = False) As Boolean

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
