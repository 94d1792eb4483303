' Describes text placed in 3-D space, with SharpDX position and normal vectors, rotation, height,
' width, message, horizontal and vertical modes, colour and layer. Every property is read-only:
' six return private fields and four are auto-implemented, so values can only be set inside the
' class.
Imports System.Runtime.CompilerServices
Imports SharpDX

Public Class VLCText
    Dim _position As Vector3
    Dim _normal As Vector3
    Dim _rotation, _height As Double
    Dim _width As Double
    Dim _message As String

    Public ReadOnly Property Position As Vector3
        Get
            Position = _position
        End Get
    End Property

    Public ReadOnly Property Normal As Vector3
        Get
            Normal = _normal
        End Get
    End Property

    Public ReadOnly Property Rotation As Double
        Get
            Rotation = _rotation
        End Get
    End Property

    Public ReadOnly Property Height As Double
        Get
            Height = _height
        End Get
    End Property

    Public ReadOnly Property Width As Double
        Get
            Width = _width
        End Get
    End Property

    ''' <summary>
    ''' A read-only auto-property, so it can be assigned only inside this class, such as in a
    ''' constructor.
    ''' </summary>
    Public ReadOnly Property HorizontalMode As HORIZONTAL_MODE

    Public ReadOnly Property VerticalMode As VERTICAL_MODE

    Public ReadOnly Property MSG As String
        Get
            MSG = _message
        End Get
    End Property

    Public ReadOnly Property Color As System.Drawing.Color

    Public ReadOnly Property Layer As Integer

    ''' <summary>
    ''' Private, so only code inside this class can create instances; the colour arrives as three
    ''' separate integer channels.
    ''' </summary>
    Private Sub New(pos As Vector3, norm As Vector3, rot As Double, height As Double, width As Double, msg As String, colorR As Integer, colorG As Integer, colorB As Integer, layer As Integer, horizontalMode As HORIZONTAL_MODE, verticalMode As VERTICAL_MODE)

    End Sub

End Class
