''' <summary>
''' Split button that can show a checked state: Checked stores a flag and invalidates the item.
''' After the normal painting, OnPaint covers the whole item with a partly transparent fill (alpha
''' 200) of the button-selected middle color, outlines it in the menu-item border color, draws the
''' image again at its own size, centred in the button part so the fill does not dim it, and adds a
''' shadow line down the left edge. For a 16-pixel image in a 24-pixel-wide button part, it is drawn
''' 4 pixels in. The color table is made on the first checked paint and shared by every instance.
''' Nothing extra is painted while unchecked or before the item has a parent.
''' </summary>
Public Class ToolStripSplitButtonCheckable
    Inherits ToolStripSplitButton

    Dim menu_open As Boolean = False

    Public Property Checked() As Boolean
        Get
            Return menu_open
        End Get
        Set(ByVal Value As Boolean)
            menu_open = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Draws the button's image again over the checked fill, so it stays clear.
    ''' </summary>
    Private Sub DrawMenu(ByVal g As Graphics, ByVal r As Rectangle)
        If Me.Image Is Nothing Then Return
        Dim b As Rectangle = Me.ButtonBounds
        Dim x As Integer = b.Left + (b.Width - Me.Image.Width) \ 2
        Dim y As Integer = b.Top + (b.Height - Me.Image.Height) \ 2
        g.DrawImage(Me.Image, x, y, Me.Image.Width, Me.Image.Height)
    End Sub

    Private ReadOnly Property MenuOpen() As Boolean
        Get
            Return menu_open
        End Get
    End Property

    Private Shared ReadOnly Property ColorTable() As ProfessionalColorTable
        Get
            Return myColorTable
        End Get
    End Property

    Private Shared myColorTable As ProfessionalColorTable

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)

        If Me.Parent IsNot Nothing Then


            If Me.Checked Then

                If myColorTable Is Nothing Then myColorTable = New ProfessionalColorTable

                Dim area As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)

                Using p As New SolidBrush(System.Drawing.Color.FromArgb(200, myColorTable.ButtonSelectedGradientMiddle))
                    e.Graphics.FillRectangle(p, area)
                End Using

                Using p As New Pen(myColorTable.MenuItemBorder, 1)
                    e.Graphics.DrawRectangle(p, area)
                End Using

                Me.DrawMenu(e.Graphics, area)

                Dim shadowPen As Pen = SystemPens.ButtonShadow
                e.Graphics.DrawLine(shadowPen, 0, 0, 0, Me.Height - 1)
            End If

        End If
    End Sub


End Class
