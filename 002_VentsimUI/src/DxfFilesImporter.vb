' Exposes a list of per-layer DXF importers and a list of layer names; both properties return the
' stored lists themselves, so a caller that changes them changes this importer's state.
Imports QualaTro
Imports System.Windows.Forms
Imports VentsimObjects
Imports TEIGHA
Imports DevExpress.XtraCharts
Public Class DxfFilesImporter

  Private _DxfLayers As List(Of DxfLayerImporter)

  ' list of layer names
  Private _layerNames As List(Of String)

#Region "New"
  Public Sub New()

  End Sub


#End Region
#Region "public methods"

  Public ReadOnly Property DxfLayerImporters() As List(Of DxfLayerImporter)
    Get
      Return _DxfLayers
    End Get
  End Property

  Public ReadOnly Property LayerNames As List(Of String)
    Get
      Return _layerNames
    End Get
  End Property

#End Region
End Class
