''' <summary>
''' Extends a grid text column with an image and its size, and installs a TextAndImageCell as the
''' cell template. Setting Image caches the image's size, an empty size for Nothing, and does
''' nothing when the same image object is assigned again. Clone copies both fields onto the base
''' clone so that a copied column keeps its image. ImageSize exposes the cached size within the
''' assembly.
''' </summary>
Public Class TextAndImageColumn
  Inherits DataGridViewTextBoxColumn

  ' ----[ Local Variables ]------------------------------
  Dim _image As Image
  Dim _imageSize As Size

  ' ----[ Class Constructors ]---------------------------
  Public Sub New()
    CellTemplate = New TextAndImageCell()
  End Sub

  Public Overrides Function Clone() As Object
    Dim dataGridViewColumn = CType(MyBase.Clone, TextAndImageColumn)
    dataGridViewColumn._image = _image
    dataGridViewColumn._imageSize = _imageSize
    Return dataGridViewColumn
  End Function

  ' ----[ Get/Set Properties ]---------------------------
  Public Property Image() As Image
    Get
      Return _image
    End Get
    Set(ByVal Value As Image)
      ' The size is cached here. Assigning Nothing caches an empty size.
      If Not Value Is _image Then
        _image = Value
        _imageSize = If(Value Is Nothing, Size.Empty, Value.Size)
      End If
    End Set
  End Property

  ' ----[ Utility Functions ]----------------------------
  Private ReadOnly Property CellTemplateTextAndImageCell() As TextAndImageCell
    Get
      Return TryCast(CellTemplate, TextAndImageCell)
    End Get
  End Property

  Friend ReadOnly Property ImageSize() As Size
    Get
      Return _imageSize
    End Get
  End Property

End Class
