' Carries one DXF file's path with the TEIGHA converter and data array used to read it, and keeps
' a bare file name derived from the path.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports TEIGHA
Imports QualaTro
Imports VentsimObjects
Imports ceometric.ComputationalGeometry
Imports DevExpress.XtraCharts
Imports VentsimSimulation
Imports VentsimData
Public Class DxfLayerImporter
  Private _FileName As String
  Private _fileNameNoExt As String

  Private _converter As TEIGHA.Converter


  Public Sub New(fName As String, converter As TEIGHA.Converter, oData() As TEIGHA.Data)
    ' Goes through the property setter so the bare name is derived at construction too.
    FileName = fName

    Me.TeighaConverter = converter
    _TeighaData = oData
  End Sub

  Public Property FileName() As String
    Get
      Return _FileName
    End Get
    Set(value As String)
      _FileName = Value
      Dim name(1) As String
      name = FileName.Split(New [Char]() {"\"c, "/"c})
      ' Takes the last segment after any backslash or slash, then the text before its first dot:
      ' C:\maps/level1.dxf gives level1, and a.b.dxf gives a.
      _fileNameNoExt = name(name.Length - 1).Split("."c)(0)

    End Set
  End Property

  Public ReadOnly Property FileNameNoExt() As String
    Get
      Return _fileNameNoExt
    End Get
  End Property


  Public Property TeighaConverter As TEIGHA.Converter
    Set(value As TEIGHA.Converter)
      _converter = Value
    End Set
    Get
      Return _converter
    End Get
  End Property


  Public Property TeighaData As TEIGHA.Data()

End Class
