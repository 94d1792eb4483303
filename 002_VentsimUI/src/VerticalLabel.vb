' A Control subclass for vertical text, exposing Text to the designer under its own category with
' a toolbox icon.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel

<ToolboxBitmap(GetType(VerticalLabel), "Varticallabel.ico")> Partial Public Class VerticalLabel
    Inherits Control


    Private labelText As String

    ''' <summary>
    ''' Nothing is drawn, and because MyBase.OnPaint is not called, the control's Paint event is not
    ''' raised.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub VerticalLabel_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Overrides Control.Text, so reads return Nothing and assignments are discarded.
    ''' </summary>
    <Description("Text is displayed vertiaclly in container"), Category("Verticallabel")>
    Public Overrides Property Text As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
