' Describes a text label by alignment modes, width, height, rotation, string and ARGB colour,
' filled from a VLCText, from a Chr(2)-separated save string, or by Clone. FromSaveString expects
' eight fields in this order: layer, horizontal mode, vertical mode, width, height, rotation, text
' and colour. None of the three paths sets LayerName or LayerShow, so loaded and cloned copies
' keep their defaults.
Imports System.Data.Common

Partial Public Class ReferenceText
    Public Enum HORIZONTAL_MODE
        Left = 0
        Center = 1
        Right = 2
    End Enum
    Public Enum VERTICAL_MODE
        Bottom = 0
        Middle = 1
        Top = 2
    End Enum
    Public HorizontalMode As HORIZONTAL_MODE
    Public VerticalMode As VERTICAL_MODE
    Public Width, Height, Rotation As Single
    Public TextString As String
    Public Color As Integer
    Private _layer As Integer
    Private _layerName As String
    Private _layerShow As Boolean
    Public Property Layer As Integer
        Get
            Return _layer
        End Get
        Set(value As Integer)
            _layer = value
        End Set
    End Property
    Public Property LayerName As String
        Get
            Return _layerName
        End Get
        Set(value As String)
            _layerName = value
        End Set
    End Property
    Public Property LayerShow As Boolean
        Get
            Return _layerShow
        End Get
        Set(value As Boolean)
            _layerShow = value
        End Set
    End Property
    ''' <summary>
    ''' Leaves every field at its default so FromSaveString or the caller can fill it.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Sub New(textObject As VLCText, Optional convertText As Boolean = False)
        ' A Nothing source leaves layer 0, Left, Bottom, zero sizes and a Nothing string.
        If textObject Is Nothing Then Exit Sub
        Me.Layer = textObject.Layer
        ' CType between the source modes and these enums keeps the numeric value, so 0, 1 and 2
        ' must mean the same alignment on both sides.
        Me.HorizontalMode = CType(textObject.HorizontalMode, ReferenceText.HORIZONTAL_MODE)
        Me.VerticalMode = CType(textObject.VerticalMode, ReferenceText.VERTICAL_MODE)
        Me.Width = textObject.Width
        Me.Height = textObject.Height
        Me.Rotation = textObject.Rotation

        If convertText Then
            ' Only with convertText does the message pass through the StringFormat conversion;
            ' otherwise the raw MSG is kept.
            Me.TextString = StringFormat.ConvertExDataTextFieldsToCurrentValuePrintable(textObject.MSG)
        Else
            Me.TextString = textObject.MSG
        End If
        ' Stores the colour as a signed ARGB integer; opaque red, &HFFFF0000, becomes -65536.
        Me.Color = textObject.Color.ToArgb
    End Sub
    Public Sub FromSaveString(LoadString As String)
        ' Text containing Chr(2) would shift later fields; fewer than eight fields throws
        ' IndexOutOfRangeException.
        Dim bits As String() = LoadString.Split(Chr(2))
        Me.Layer = CType(bits(0), Integer)
        ' The mode is parsed from its number, so "1" gives Center while the name "Center" throws
        ' InvalidCastException.
        Me.HorizontalMode = CType(bits(1), HORIZONTAL_MODE)
        Me.VerticalMode = CType(bits(2), VERTICAL_MODE)
        Me.Width = CType(bits(3), Single)
        Me.Height = CType(bits(4), Single)
        Me.Rotation = CType(bits(5), Single)
        Me.TextString = bits(6)
        Me.Color = CType(bits(7), Integer)
    End Sub
    Public Function Clone() As ReferenceText
        ' Copies the same eight fields as FromSaveString, leaving the layer name and show flag
        ' unset.
        Dim referenceTextClone As New ReferenceText
        referenceTextClone.Layer = Me.Layer
        referenceTextClone.HorizontalMode = Me.HorizontalMode
        referenceTextClone.VerticalMode = Me.VerticalMode
        referenceTextClone.Width = Me.Width
        referenceTextClone.Height = Me.Height
        referenceTextClone.Rotation = Me.Rotation
        referenceTextClone.TextString = Me.TextString
        referenceTextClone.Color = Me.Color

        Return referenceTextClone
    End Function
    Public Function DrawFlags() As Integer
        ' Returns 0 whatever the label's state.
        Return 0
    End Function
End Class
