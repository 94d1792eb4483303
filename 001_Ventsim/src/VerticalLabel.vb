' A label control meant to draw its text vertically, set up for flicker-free custom painting on a
' transparent background. Its paint handler draws nothing, and its Text property returns Nothing
' and drops assigned values.
Option Explicit On
Option Strict On

Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

<ToolboxBitmap(GetType(VerticalLabel), "Varticallabel.ico")>
Partial Public Class VerticalLabel


    Private _Text As String

    Public Sub New()
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        ' SupportsTransparentBackColor must be on before BackColor is set to Transparent below, or
        ' Windows Forms rejects the colour.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
    End Sub

    Private Sub VerticalLabel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    <Category("Verticallabel"), Description("Text is displayed vertiaclly in container")>
    Public Overrides Property Text() As String
        Get
            Return Nothing
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

End Class
