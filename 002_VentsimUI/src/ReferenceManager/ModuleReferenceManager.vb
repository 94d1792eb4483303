' Groups reference-graphics work as module-level routines: importing DXF, Surpac and Datamine
' files, building layers and adding segments, triangles and text to them, exporting to DXF, and
' selecting, merging, simplifying and deleting layers and elements. As shown, every function
' returns a constant (True, 0 or Nothing) without reading its arguments or the module's state.
' Every Sub leaves its arguments and the module state unchanged. The shared state is the counters
' Po and UO, the export dialog field and a logger, and no routine reads or changes any of them.
' Callers therefore cannot rely on one call's result to drive the next.
Imports QualaTro
Imports CyreVan
Imports ZalnorexSim
Imports SharpDX
Imports System
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports TEIGHA

Imports VentsimUI.FileImporters
Imports VentsimUI.Segment

Namespace ReferenceManager
Public Module ModuleReferenceManager
#Region "Import Reference From File"

#Region "Dxf file"
#Region "Import"
        Private Po As Integer = 0

        Private UO As Integer = 0

    ''' <summary>
    ''' The logger's name comes from GetCurrentClassLogger, so messages from anywhere in the
    ''' assembly that use this Friend field appear under this module's name.
    ''' </summary>
    Friend NetLog4 As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()
#End Region

#End Region

#End Region

    Private m_dlgExport As dlgExport

    ''' <summary>
    ''' Reports success on every call, whatever the state of any file or layer.
    ''' </summary>
    Public Function ImportReference() As Boolean
        Return True
    End Function

    Public Sub ImportDxfFile(fileNames As String())
    End Sub

    Private Function CreateDxfImporter(fileNames As String()) As DxfFilesImporter
        Return Nothing
    End Function

    Private Sub ShowImportError(message As String)
    End Sub

    Private Function ShowImportDialog(importer As DxfFilesImporter) As System.Windows.Forms.DialogResult
        Return Nothing
    End Function

    Private Sub ImportToLayer(importer As DxfFilesImporter, layerIndex As Integer)
    End Sub

    Private Sub ImportLines(importer As DxfFilesImporter)
    End Sub

    Private Sub ImportTriangles(importer As DxfFilesImporter)
    End Sub

    Private Sub ImportTexts(importer As DxfFilesImporter)
    End Sub

    Private Sub ImportAirways(importer As DxfFilesImporter)
    End Sub

    ''' <summary>
    ''' Returns 0 for any name or file name; the empty default for fileName means a caller may pass
    ''' only a layer name.
    ''' </summary>
    Public Function NewLayer(name As String, Optional fileName As String = "") As Integer
        Return 0
    End Function

    Private Sub AddDataToLayer(data As TEIGHA.Data, layerName As String, layerIndex As Integer, fileName As String,
                               colors As List(Of System.Drawing.Color), primaryLayers As List(Of Integer),
                               secondaryLayers As List(Of Integer))
    End Sub

    Private Sub AddDataAsAirways(data As TEIGHA.Data, layerIndex As Integer)
    End Sub

    ''' <summary>
    ''' Leaves both flags unused, so whether the layer is shown or the view is reset has no effect.
    ''' </summary>
    Private Sub RefreshLayer(layerIndex As Integer, showLayer As Boolean, resetView As Boolean)
    End Sub

    Public Sub SetReference()
    End Sub

    ''' <summary>
    ''' Both layer indices default to 0 when omitted, which is the same value the PrimaryLayerIndex
    ''' and SecondaryLayerIndex options always read.
    ''' </summary>
    Public Sub AddSegmentsAsLines(layerIndex As Integer, segments As TEIGHA.Segment(), Optional primaryLayerIndex As Integer = 0,
                                  Optional secondaryLayerIndex As Integer = 0)
    End Sub

    Public Sub AddSegmentsAsAirways(segments As TEIGHA.Segment())
    End Sub

    Public Sub AddTriangles(layerIndex As Integer, triangles As TEIGHA.Triangle(), Optional primaryLayerIndex As Integer = 0,
                            Optional secondaryLayerIndex As Integer = 0)
    End Sub

    Public Sub AddText(layerIndex As Integer, texts As TEIGHA.Text())
    End Sub

    Public Sub ImportSurpacFile(fileNames As String())
    End Sub

    ''' <summary>
    ''' Returns Nothing, not an empty array, so a caller that loops over the result must test for
    ''' Nothing first.
    ''' </summary>
    Public Function GetSTRLayers(fileName As String()) As Object()
        Return Nothing
    End Function

    ''' <summary>
    ''' The reader is passed ByRef but is never reassigned or read, so the caller's StreamReader
    ''' keeps its position.
    ''' </summary>
    Public Function ImportSurpacData(ByRef sr As System.IO.StreamReader) As String()
        Return Nothing
    End Function

    Public Sub DatamineRead(filenames As String())
    End Sub

    ''' <summary>
    ''' The three ByRef arrays are never assigned, so each caller's variables come back as they were
    ''' passed in.
    ''' </summary>
    Private Function ReadDatamineFile(fileName As String, ByRef points As DataPoints(), ByRef triangles As DataTriangles(),
                                      ByRef strings As DataStrings(), readOptions As Boolean) As DMResult
        ' Because DMResult is a structure, Nothing yields a default instance: FileType 0,
        ' MaxDatapoint 0, ImportOptionsAlreadyRead False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 0 for any byte array, word offset and precision.
    ''' </summary>
    Public Function GetValue(ByRef Data As Byte(), Word As Integer, precision As Integer) As Double
        Return 0
    End Function

    ''' <summary>
    ''' Returns Nothing on every read, so it never returns the instance held in m_dlgExport.
    ''' </summary>
    Private ReadOnly Property dlgExport As dlgExport
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Reports a successful save on every call.
    ''' </summary>
    Public Function SaveToDxfFile() As Boolean
        Return True
    End Function

    Public Function ToTeighaPoint(base As vectordbl3) As TEIGHA.Point
        Return Nothing
    End Function

    Private Function IsExportable(item As Object) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns True for any file name, including an empty one.
    ''' </summary>
    Public Function SaveToLegacyDxfFile(filename As String) As Boolean
        Return True
    End Function

    Public Sub WriteReferenceGraphics(layerName As String, ByRef sr As System.IO.StreamWriter)
    End Sub

    ''' <summary>
    ''' Returns Nothing rather than a DXF string, so concatenating this result into output adds
    ''' nothing.
    ''' </summary>
    Private Function GetDxfPoint(layerName As String, handle As Long, colour As Integer, x As Double, y As Double, z As Double) As String
        Return Nothing
    End Function

    Private Function GetDxfText(layerName As String, handle As Long, colour As Integer, text As String, x As Double, y As Double,
                                z As Double, direction As Vector3) As String
        Return Nothing
    End Function

    Public Function Get3DAirwaySolid(layerName As String, index As Integer) As String
        Return Nothing
    End Function

    Private Function GetDxfLine(layerName As String, handle As Long, x1 As Double, y1 As Double, z1 As Double, x2 As Double,
                                y2 As Double, z2 As Double) As String
        Return Nothing
    End Function

    Public Function Get3DArrow(layerName As String, index As Integer) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Maps any colour to 0.
    ''' </summary>
    Private Function GetDxfColour(colour As Integer) As Integer
        Return 0
    End Function

    Private Function GetDxf3DFace(layerName As String, colour As Integer, point1 As vectordbl3, point2 As vectordbl3,
                                  point3 As vectordbl3, Optional point4 As vectordbl3 = Nothing) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' IsEmpty (True) and VertexCount (0) agree with each other, so a caller checking either one
    ''' sees a reference with no content.
    ''' </summary>
    Public Function IsEmpty() As Boolean
        Return True
    End Function

    Public Function VertexCount() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' This and the two similar lookups below return 0, so callers always receive the first layer
    ''' index and never a not-found value.
    ''' </summary>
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
    ''' All three counting flags default to False; the result is 0 for every combination of flags.
    ''' </summary>
    Public Function NumberOfPoints(Optional countLines As Boolean = False, Optional countTriangles As Boolean = False,
                                   Optional countTexts As Boolean = False) As Integer
        Return 0
    End Function

    Public Function GetFirstIndex() As QualaTro.ReferenceIndex
        Return Nothing
    End Function

    Public Sub DeleteAllLayers()
    End Sub

    Public Sub DeleteLayer(i As Integer)
    End Sub

    Public Sub DeleteElements(refIndices As QualaTro.ReferenceIndex())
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

    ''' <summary>
    ''' Returns Nothing instead of an empty array, so a caller must test for Nothing before using
    ''' Length or iterating.
    ''' </summary>
    Public Function GetSelected() As QualaTro.ReferenceIndex()
        Return Nothing
    End Function

    Public Sub MergeLayers(fromLayer As CyreVan.Layer, toLayer As CyreVan.Layer)
    End Sub

    Public Sub AddGraphics(layer As QualaTro.ReferenceLayer)
    End Sub

    ''' <summary>
    ''' Neither replace nor the percentage changes anything, so a value outside 0 to 100 has no
    ''' effect.
    ''' </summary>
    Public Sub SimplifyLayer(sourceLayer As Integer, replace As Boolean, percentage As Integer)
    End Sub

    ''' <summary>
    ''' The result of reading a Datamine file, returned by value from ReadDatamineFile.
    ''' </summary>
    Public Structure DMResult
        Public FileType As Integer
        Public MaxDatapoint As Integer
        ''' <summary>
        ''' Defaults to False in a default instance, for example the one produced by
        ''' ReadDatamineFile returning Nothing.
        ''' </summary>
        Public ImportOptionsAlreadyRead As Boolean
    End Structure

End Module
End Namespace
