' Declares one module of shared procedures over layered reference geometry. Public entry points
' take file-name arrays, integer layer indices, TEIGHA segment, triangle and text arrays, or
' ReferenceIndex arrays. Private helpers take a layer name, a numeric handle, a colour and
' coordinates, and give back strings. The only state kept at module level is two private integer
' counters. The private Datamine overload hands its arrays back through ByRef parameters and
' returns its summary as the nested DMResult structure.
Imports System
Imports System.IO
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Imports Ventsim.ModuleMain
Imports Ventsim.Reference
Imports QualaTro.Geometry
Imports CyreVan
Imports CyreVan.Geometry
Imports QualaTro.GeneralFunctions
Imports QualaTro.Security
Imports QualaTro.Runtime.ReferenceExtensions
Imports QualaTro
Imports QualaTro.Runtime
Imports SharpDX
Imports Ventsim.ReferenceManager.ModuleReferenceManager

Namespace ReferenceManager

    Public Module ModuleReferenceManager

        ''' <summary>
        ''' Module fields are shared, so this counter and layerCount below hold one value for every
        ''' caller of the module. Both start at zero when the module is first used.
        ''' </summary>
        Private entityCount As Integer = 0
        Private layerCount As Integer = 0

        Public Function ImportReference() As Boolean
            Return True
        End Function

        Public Sub ImportDXFFile(filenames As String())


        End Sub

        Public Sub SetReference()

        End Sub

        ''' <summary>
        ''' Layer-targeted adds take the destination layer as an integer index. AddSegmentsAsAirways
        ''' has no index parameter because its output is airways, not layer content.
        ''' </summary>
        Public Sub AddSegmentsAsLines(layerIndex As Integer, segments As TEIGHA.Segment())
        End Sub

        Public Sub AddSegmentsAsAirways(segments As TEIGHA.Segment())
        End Sub

        Public Sub AddTriangles(layerIndex As Integer, triangles As TEIGHA.Triangle())
        End Sub

        Public Sub AddText(layerIndex As Integer, texts As TEIGHA.Text())
        End Sub

        Public Sub ImportSurpacFile(fileNames As String())
        End Sub

        Public Function GetSTRLayers(fileName As String()) As Object()
            Return Nothing
        End Function

        ''' <summary>
        ''' The StreamReader is passed ByRef, so the callee could swap it for another reader and the
        ''' caller would then see that replacement.
        ''' </summary>
        Public Function ImportSurpacData(ByRef sr As StreamReader) As String()
            Return Nothing
        End Function

        ''' <summary>
        ''' The public overload takes an array of file names. The private overload below takes one
        ''' name plus ByRef arrays, so it can replace the caller's points, triangles and strings
        ''' arrays outright.
        ''' </summary>
        Public Sub DatamineRead(filenames As String())


        End Sub

        Private Function DatamineRead(fileName As String,
                                      ByRef points As DataPoints(),
                                     ByRef triangles As DataTriangles(),
                                     ByRef strings As DataStrings(),
                                     readOptions As Boolean) As DMResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Data is passed ByRef. An assignment of a new array inside the function would therefore
        ''' replace the caller's array, not just change its elements.
        ''' </summary>
        Public Function GetValue(ByRef Data As Byte(), Word As Integer, precision As Integer) As Double
            Return 0
        End Function

        Public Sub LoadDefaults(dlgImport As frmImport)

        End Sub

        Public Sub SetDefaults(dlgImport As frmImport)
        End Sub

        Public Function SaveToDxfFile() As Boolean
            Return True
        End Function

        Public Function ToTeighaPoint(base As vectordbl3) As TEIGHA.Point
            Return Nothing
        End Function

        Public Function SaveToLegacyDxfFile(filename As String) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' The StreamWriter is passed ByRef, which lets the callee replace the writer that the
        ''' caller holds.
        ''' </summary>
        Public Sub WriteReferenceGraphics(layerName As String, ByRef sr As StreamWriter)

        End Sub

        Private Function WriteReferenceGraphicsLines(layerName As String,
                      handle As Long,
                      color As Integer,
                      x As Double,
                      y As Double,
                      z As Double) As String
            Return Nothing
        End Function

        Private Function WriteReferenceGraphicsTriangles(layerName As String,
                     handle As Long,
                     color As Integer,
                     label As String,
                     x As Double,
                     y As Double,
                     z As Double,
                     normal As Vector3) As String
            Return Nothing
        End Function

        Public Function Get3DAirwaySolid(layerName As String, index As Integer) As String
            Return Nothing
        End Function

        Private Function Get3DAirwaySolidFixed(layerName As String,
                                               handle As Long,
                                               x1 As Double,
                                               y1 As Double,
                                               z1 As Double,
                                               x2 As Double,
                                               y2 As Double,
                                               z2 As Double) As String
            Return Nothing
        End Function

        Public Function Get3DArrow(layerName As String, index As Integer) As String
            Return Nothing
        End Function

        Private Function mCoInit(value As Integer) As Integer
            Return 0
        End Function

        ''' <summary>
        ''' point4 is optional and defaults to Nothing. The other three points must always be
        ''' supplied.
        ''' </summary>
        Private Function mCoSet3DTriangle(layerName As String,
                                      color As Integer,
                                      point1 As vectordbl3,
                                      point2 As vectordbl3,
                                      point3 As vectordbl3,
                                      Optional point4 As vectordbl3 = Nothing) As String
            Return Nothing
        End Function

        Public Function IsEmpty() As Boolean
            Return True
        End Function

        Public Function VertexCount() As Integer
            Return 0
        End Function

        Public Function FirstLayerWithLines() As Integer
            Return 0
        End Function

        Public Function FirstLayerWithTriangles() As Integer
            Return 0
        End Function

        Public Function FirstLayerWithText() As Integer
            Return 0
        End Function

        ''' <summary>
        ''' All three flags are optional and default to False, so calling NumberOfPoints() with no
        ''' arguments passes False for lines, triangles and texts.
        ''' </summary>
        Public Function NumberOfPoints(Optional countLines As Boolean = False,
                                        Optional countTriangles As Boolean = False,
                                        Optional countTexts As Boolean = False) As Integer
            Return 0
        End Function

        Public Function GetFirstIndex() As ReferenceIndex
            Return Nothing
        End Function

        Public Sub DeleteAllLayers()

        End Sub

        Public Sub DeleteLayer(i As Integer)


        End Sub

        Public Sub DeleteElements(refIndices As ReferenceIndex())

        End Sub

        Public Sub DeleteFlaggedElements()

        End Sub

        Public Sub SelectLayer(layerIndex As Integer)

        End Sub

        Public Sub UnselectLayer(layerIndex As Integer)

        End Sub

        Public Sub SelectAll()

        End Sub

        Public Sub UnselectAll()

        End Sub

        Public Function GetSelected() As ReferenceIndex()
            Return Nothing
        End Function


        ''' <summary>
        ''' Takes two CyreVan.Layer objects rather than the integer indices that DeleteLayer,
        ''' SelectLayer and UnselectLayer use.
        ''' </summary>
        Public Sub MergeLayers(fromLayer As CyreVan.Layer, toLayer As CyreVan.Layer)
        End Sub



        Public Function NewLayer(name As String) As Integer
            Return 0
        End Function

        ''' <summary>
        ''' DMResult is returned by the private DatamineRead overload. As a structure it is copied
        ''' on assignment, so changing a field on a received copy does not change any other copy.
        ''' </summary>
        Public Structure DMResult
            Public FileType As Integer
            Public MaxDatapoint As Integer
            Public ImportOptionsAlreadyRead As Boolean
        End Structure

    End Module

End Namespace
