' Declares three Direct3D 9 vertex structures in the CustomVertex namespace, each exposing its
' per-vertex data as Single properties alongside shared Format and StrideSize members typed with
' SharpDX. PositionNormalTextured carries eight Singles, PositionNormalColored six and
' PositionColoredTextured five. Each constructor takes SharpDX Vector3 and Vector2 values, and the
' coloured variants also take an Integer colour.
Imports QualaTro.CustomVertex
Imports System.ComponentModel
Imports SharpDX
Imports SharpDX.Direct3D9

Namespace CustomVertex
Public Structure PositionNormalTextured

  ''' <summary>
  ''' Shared, so it is read on the type, as PositionNormalTextured.Format, not on a vertex.
  ''' </summary>
  Public Shared ReadOnly Property Format() As VertexFormat
    Get
      Return Nothing
    End Get
  End Property

  Public Shared ReadOnly Property StrideSize() As Integer
    Get
      Return Nothing
    End Get
  End Property

  ''' <summary>
  ''' Being a Structure, a vertex is copied on assignment, so setting X on a copy leaves the
  ''' original unchanged.
  ''' </summary>
  Public Property X() As Single
  Public Property Y() As Single
  Public Property Z() As Single
  Public Property Nx() As Single
  Public Property Ny() As Single
  Public Property Nz() As Single
  Public Property Tu() As Single
  Public Property Tv() As Single

  Public Sub New(ByVal _position As Vector3, ByVal _normal As Vector3, ByVal _texturePoint As Vector2)
  End Sub

End Structure

Public Structure PositionNormalColored

  Public Shared ReadOnly Property Format() As VertexFormat
    Get
      Return Nothing
    End Get
  End Property

  Public Shared ReadOnly Property StrideSize() As Integer
    Get
      Return Nothing
    End Get
  End Property

  Public Property X() As Single
  Public Property Y() As Single
  Public Property Z() As Single
  Public Property Nx() As Single
  Public Property Ny() As Single
  Public Property Nz() As Single

  Public Sub New(ByVal _position As Vector3, ByVal _normal As Vector3, ByVal _color As Integer)
  End Sub

End Structure

Public Structure PositionColoredTextured

  Public Shared ReadOnly Property Format() As VertexFormat
    Get
      Return Nothing
    End Get
  End Property

  Public Shared ReadOnly Property StrideSize() As Integer
    Get
      Return Nothing
    End Get
  End Property

  Public Property X() As Single
  Public Property Y() As Single
  Public Property Z() As Single
  Public Property Tu() As Single
  Public Property Tv() As Single

  Public Sub New(ByVal _position As Vector3, ByVal _color As Integer, ByVal _texturePoint As Vector2)
  End Sub

End Structure
End Namespace
